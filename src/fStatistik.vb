''' <summary>
''' Edits yearly statistics rows (one per year) from tblStatistik through a binding source and saves
''' them with the table adapter manager. The navigation and add-new handlers keep the input groups
''' enabled only while a row is current, and show the sum of the five staffing columns in
''' SummeStellen. The refresh button counts home visits for the current row's year, leaving out
''' visits that fall inside a patient's prescription period, and fills in the visit count, time,
''' kilometres and travel time. JustAdded is set on add and cleared on save; while it is true the
''' refresh calculation is skipped.
''' </summary>
Public Class fStatistik
    ''' <summary>
    ''' Holds the last computed staffing total; it is only written to the label when a row is
    ''' current.
    ''' </summary>
    Private _Summe As Decimal
    Private actData As _SAPV_QUATALINDataSet.tblStatistikRow
    ''' <summary>
    ''' True from add-new until a save, or when refresh finds the current row not yet saved;
    ''' CalculateValues does nothing while it is set.
    ''' </summary>
    Private JustAdded As Boolean

    Private Sub fStatistik_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblStatistikTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblStatistik)
        ' Mono leaves a filled list at position -1, where Current throws; the first row is current as on .NET.
        Me.TblStatistikBindingSource.Position = 0
        Enable()
        CalculateSum()
    End Sub
    ''' <summary>
    ''' If no row is current, the label keeps its previous text.
    ''' </summary>
    Private Sub CalculateSum()
        _Summe = 0
        If Me.TblStatistikBindingSource.Current IsNot Nothing Then
            With Me.TblStatistikBindingSource.Current
                _Summe += .Item("staArztStellen")
                _Summe += .Item("staPCPStellen")
                ' Joining with "0" turns an empty (DBNull) column into the string "0", which
                ' converts to 0; a value such as 2.5 becomes "02.5", which is still 2.5.
                _Summe += 0 & .Item("staSozialStellen")
                _Summe += 0 & .Item("staWeitereBerufeStellen")
                _Summe += 0 & .Item("staVerwaltungsstellen")
            End With
            Me.SummeStellen.Text = _Summe
        End If
    End Sub
    ''' <summary>
    ''' Enables the inputs from whether a row is current, unlike SetEnableState, which forces a
    ''' given value.
    ''' </summary>
    Private Sub Enable()
        Me.grpArbeit.Enabled = (Me.TblStatistikBindingSource.Current IsNot Nothing)
        Me.grpBesetzteStellen.Enabled = (Me.TblStatistikBindingSource.Current IsNot Nothing)
        Me.grpHausbesuche.Enabled = (Me.TblStatistikBindingSource.Current IsNot Nothing)
        StaJahrTextBox.Enabled = (Me.TblStatistikBindingSource.Current IsNot Nothing)
        StaAnzahlZahlungsVerzoegerungTextBox.Enabled = (Me.TblStatistikBindingSource.Current IsNot Nothing)
        StaAnzahlZahlungsVerzoegerungLabel.Enabled = (Me.TblStatistikBindingSource.Current IsNot Nothing)
    End Sub
    Private Sub SetEnableState(ByVal value As Boolean)
        Me.grpArbeit.Enabled = value
        Me.grpBesetzteStellen.Enabled = value
        Me.grpHausbesuche.Enabled = value
        StaJahrTextBox.Enabled = value
        StaAnzahlZahlungsVerzoegerungTextBox.Enabled = value
        StaAnzahlZahlungsVerzoegerungLabel.Enabled = value
    End Sub
    Private Sub tbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRefresh.Click
        If Me.TblStatistikBindingSource.Current IsNot Nothing Then
            Dim rowView As System.Data.DataRowView = CType(Me.TblStatistikBindingSource.Current, System.Data.DataRowView)
            ' A row that is new or added but not yet saved sets JustAdded, so the calculation
            ' below is skipped until the row is saved.
            JustAdded = rowView.IsNew OrElse rowView.Row.RowState = System.Data.DataRowState.Added
            ' An empty year converts to "", which then fails the four-digit check.
            CalculateValues(Convert.ToString(rowView("staJahr")))
        End If
    End Sub
    Private Sub CalculateValues(ByVal Year As String)
        ToolStripStatusLabel1.Text = "Statistikdaten werden berechnet - bitte warten..."
        ' Lets the status text paint before the database queries block the UI thread.
        Application.DoEvents()
        Me.Cursor = Cursors.WaitCursor
        If JustAdded = True Then
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = ""
            Exit Sub
        End If
        If Year Is Nothing Then
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = ""
            msg(DialogArt.Benutzerinformation, "Bitte Jahr vierstellig eingeben!")
            Exit Sub
        End If
        If Year.Length < 4 Then
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = ""
            msg(DialogArt.Benutzerinformation, "Bitte Jahr vierstellig eingeben!")
            Exit Sub
        End If

        'hausbesuche
        Dim dbLinq As New PersonenDataContext
        Dim HausbesuchCount As Integer = 0
        Dim Zeit As Decimal = 0
        Dim Kilometer As Decimal = 0
        Dim Fahrtzeit As Decimal = 0
        ' The year filter runs in the database; VerlaufIsNotInVerordnung is passed as a delegate,
        ' so it filters the fetched rows in memory with one extra query per visit.
        Dim qHausbesuchCount = (From v In dbLinq.tblVerlauf Where v.vlfHausbesuch = True And CDbl(v.vlfDatumVon.Value.Year) = CDbl(Year)).Where(AddressOf VerlaufIsNotInVerordnung).ToArray

        If qHausbesuchCount IsNot Nothing AndAlso qHausbesuchCount.Count > 0 Then
            HausbesuchCount = qHausbesuchCount.Count
            ' An empty time column counts as 0.
            Zeit = qHausbesuchCount.Select(Function(x) _
                                           x.vlfZeitPatient.GetValueOrDefault() + x.vlfZeitAngehoerige.GetValueOrDefault() + x.vlfZeitSystemisch.GetValueOrDefault()).Sum
            Kilometer = qHausbesuchCount.Select(Function(x) x.vlfKilometer).Sum
            Fahrtzeit = qHausbesuchCount.Select(Function(x) x.vlfFahrtZeit).Sum
        End If
        ' Totals are written even when nothing matched, so the figures from an earlier year are
        ' replaced by 0.
        HausbesucheO.Text = HausbesuchCount
        KilometerO.Text = Kilometer
        ZeitHausbesucheO.Text = Zeit
        FahrtzeitO.Text = Fahrtzeit

        Me.Cursor = Cursors.Default
        ToolStripStatusLabel1.Text = ""
    End Sub
    ''' <summary>
    ''' Returns True when no prescription of the visit's patient covers its start date. Both ends
    ''' count, so a visit on 31 March is excluded by a prescription running from 1 to 31 March.
    ''' </summary>
    Private Function VerlaufIsNotInVerordnung(ByVal v As tblVerlauf) As Boolean
        Dim db As New PersonenDataContext
        Dim VerordnungsDetails = From voi In db.tblVerordnungen Where _
                                 voi.tblVerordnungsZyklen.voz_patID = v.vlf_patid _
                                 And v.vlfDatumVon.Value.Date >= voi.voiDatumBeginn.Date _
                                 And v.vlfDatumVon.Value.Date <= voi.voiDatumEnde.Date

        Return (VerordnungsDetails.Count = 0)

    End Function
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        JustAdded = True
        ' Forces the inputs on, because the old row may still be current at this point.
        SetEnableState(True)
        ' Mono's navigator adds the row after this handler and leaves the old row current; the new last row is made current once it is added.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.TblStatistikBindingSource.MoveLast))
    End Sub
    Private Sub TblStatistikBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblStatistikBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Mono's Validate does nothing, so the text boxes' bindings are validated here.
        Me.ValidateChildren()
        ' Commits the pending edit into the data row so UpdateAll writes it.
        Me.TblStatistikBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)
        CalculateSum()
        ' Once the row is saved, refresh may calculate values for it.
        JustAdded = False
    End Sub

    Private Sub tbPrint_Click(sender As System.Object, e As System.EventArgs) Handles tbPrint.Click
        If Me.TblStatistikBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        Dim frmC As New fCrystal
        ToolStripStatusLabel1.Text = "Jahresstatistik wird erstellt - bitte warten..."
        Me.Cursor = Cursors.WaitCursor
        ' Passes the sum as it is shown in the label, so it reflects the last CalculateSum.
        frmC.SetReportStatistik(Me.TblStatistikBindingSource.Current.Item("staJahr"), Me.SummeStellen.Text)
        Me.Cursor = Cursors.Default
        ToolStripStatusLabel1.Text = ""
        ' If the report form reports Cancel after setup, the dialog is not shown.
        If Not frmC.Cancel Then
            Try
                frmC.ShowDialog()
            Catch ex As Exception
                frmC.ShowDialog()
            End Try
        End If
        frmC.Dispose()
        frmC = Nothing
    End Sub

    ''' <summary>
    ''' Enables the inputs as soon as the binding source creates a row, whether or not the toolbar
    ''' button started it.
    ''' </summary>
    Private Sub TblStatistikBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TblStatistikBindingSource.AddingNew
        SetEnableState(True)
    End Sub

    ''' <summary>
    ''' Runs on every move between rows, so the enabled state and the total always match the current
    ''' row.
    ''' </summary>
    Private Sub TblStatistikBindingSource_PositionChanged1(sender As System.Object, e As System.EventArgs) Handles TblStatistikBindingSource.PositionChanged
        Enable()
        CalculateSum()
    End Sub
End Class
