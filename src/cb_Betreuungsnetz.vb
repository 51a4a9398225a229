''' <summary>
''' Loads the combo box with active Betreuungsnetz records, plus the one already stored, optionally
''' after a leading null entry, and fills colItems alongside Items so each entry's position maps to
''' its ID. The stored ID is reselected by position, and a nullable box with no match falls back to
''' the null entry before the base InitCB runs.
''' </summary>
Public Class cb_Betreuungsnetz
    Public Overrides Sub InitCB()
        Dim val_Name As String
        Dim Position As Integer = 0
        Dim db As New PersonenDataContext
        ' Inactive networks are left out, except the currently stored one, so existing records
        ' still show their choice. It is read before colItems is filled, while it still holds it.
        Dim storedID As Integer = Me.SelectedID
        Dim query = From b In db.tblBetreuungsnetz Where ((b.btnAktiv = True Or b.btnid = storedID)) Select b
        colItems = New Collection
        Items.Clear()
        If Nullable Then
            Position += 1
            val_Name = IIf(NullText Is Nothing, "--keine Auswahl", NullText)
            Dim tmp As New valueItem
            With tmp
                .cbID = NullID
                .cbPosition = Position
            End With
            ' colItems is keyed by ID, so NullID must not equal any btnid; a duplicate key makes
            ' Add throw.
            colItems.Add(tmp, NullID, Nothing, Nothing)
            Items.Add(val_Name)
        End If
        If query.Count > 0 Then
            For Each b In query
                Position += 1
                Dim tmp As New valueItem
                tmp.cbPosition = Position
                tmp.cbID = b.btnid
                colItems.Add(tmp, b.btnid, Nothing, Nothing)
                Items.Add(b.btnName)
                If storedID = b.btnid Then
                    ' Position is 1-based and counts the null entry, so with Nullable set the
                    ' second record gets Position 3 and index 2.
                    CType(Me, ComboBox).SelectedIndex = Position - 1
                End If
            Next
        End If
        ' The fallback applies only when the stored ID matched no listed record.
        If Me.Nullable = True And CType(Me, ComboBox).SelectedIndex = -1 Then
            CType(Me, ComboBox).SelectedIndex = 0
        End If
        MyBase.InitCB()
    End Sub
End Class
