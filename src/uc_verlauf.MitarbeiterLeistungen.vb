Partial Public Class uc_verlauf

    ''' <summary>
    ''' One service of the list in cbLeistung; colMitarbLeistungen holds them in the list's order.
    ''' </summary>
    Private Class LeistungsEintrag
        Public ID As Integer
    End Class

    ''' <summary>
    ''' Fills cbLeistung with the active services of the staff member's work areas (and services of
    ''' no area) and selects the entry's service. VomEintrag takes the staff member from the entry,
    ''' else from cbMitarbeiter.
    ''' </summary>
    Private Sub SetMitarbeiterLeistungen(ByVal VomEintrag As Boolean)
        Dim mitid As Integer = 0
        If _verlauf IsNot Nothing Then mitid = _verlauf.vlf_mitid
        If Not VomEintrag AndAlso cbMitarbeiter.SelectedValue IsNot Nothing Then mitid = CInt(cbMitarbeiter.SelectedValue)
        Dim lstid As Integer = If(_verlauf Is Nothing, 0, _verlauf.vlf_lstID)

        Dim Bereiche As List(Of Integer?) = (From m In db.tblMitarbeiterArbeitsbereiche Where m.mtt_mitID = mitid Select m.mtt_berid).ToList
        Dim Liste = From l In db.tblleistungen.ToList
                    Where l.lstid = lstid OrElse (l.lstActive AndAlso (l.lst_berID Is Nothing OrElse Bereiche.Contains(l.lst_berID)))
                    Order By l.lsttext

        RemoveHandler cbLeistung.SelectedValueChanged, AddressOf cbLeistung_SelectedValueChanged
        colMitarbLeistungen = New Collection
        cbLeistung.Items.Clear()
        For Each l As tblleistungen In Liste
            colMitarbLeistungen.Add(New LeistungsEintrag With {.ID = l.lstid})
            cbLeistung.Items.Add(l.lsttext)
            If l.lstid = lstid Then cbLeistung.SelectedIndex = cbLeistung.Items.Count - 1
        Next
        AddHandler cbLeistung.SelectedValueChanged, AddressOf cbLeistung_SelectedValueChanged
    End Sub

End Class
