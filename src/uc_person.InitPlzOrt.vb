' Handles the postcode, town and communication parts of the person detail control: it binds the
' lookup lists, fills the town from the postcode, and offers town suggestions while typing. A
' fifth postcode digit, or leaving or validating the postcode box, runs GetOrt, which writes town
' and postcode onto _person. Town keystrokes rebuild an autocomplete list of "Town(PLZ)" entries,
' and leaving the town box splits a chosen entry back into town and postcode. New communication
' rows get a priority above the person's current highest, so they sort last in the grid.
Imports System.ComponentModel
Partial Public Class uc_person
    Inherits uc_detail

    Private Sub SetPreBindings()
        TbladressartenBindingSource.DataSource = db.tbladressarten
        TblTitelBindingSource.DataSource = db.tbltitel
        TblanredenBindingSource.DataSource = db.tblanreden
        ' Both country sources show only active countries, and each one gets its own query.
        TbllaenderBindingSource.DataSource = From l In db.tbllaender
                                             Where l.lndaktiv = True
        TbllaenderHerkunftBindingSource.DataSource = From l In db.tbllaender
                                             Where l.lndaktiv = True
        ' relActive is nullable, so the comparison can yield Nothing; If turns that into False, so
        ' only religions flagged exactly True are listed.
        TblReligionenBindingSource.DataSource = From r In db.tblReligionen
                                                Where If(r.relActive = True, False)

    End Sub

    Public Overrides Sub SetToolTipps()
        Dim t As New ToolTip
        t.IsBalloon = True
        t.UseAnimation = True
        t.UseFading = True
        t.SetToolTip(ButtonKarte, "Sie können mit Klick auf das Auto die Entfernung von Ihrer Heimatadresse berechnen lassen")
        t.SetToolTip(PeradresszusatzTextBox, "Sofern vorhanden, können hier nähere Angaben gemacht werden, z.B. 3. Stock links o.ä.")
        t.SetToolTip(pbPostfach, PostfachWarntext)
    End Sub

    Public Overrides Sub InitControl()
        ' The post-box warning icon starts hidden. Focus goes to the address type combo when it is
        ' enabled, otherwise to the first name field.
        pbPostfach.Visible = False
        If Per_adaidComboBox.Enabled = True Then
            Per_adaidComboBox.Focus()
        Else
            PerName1TextBox.Focus()
        End If
    End Sub


    Public Overrides Sub FillUnboundControls()
        ' A person without a title uses key "0", and the combo index is read from that titelCol
        ' entry's titPosition.
        Dim tid As Integer = 0
        If _person.per_titid.HasValue Then
            tid = _person.per_titid.Value
        End If
        Fill_cbo_Per_titidComboBox(_person.per_titid)
        Per_titidComboBox.SelectedIndex = titelCol.Item(CStr(tid)).titPosition
        ' Shows communication rows in ascending priority, the same order that AddingNew uses when
        ' it sets priorities.
        TblkommunikationDataGridView.Sort(TblkommunikationDataGridView.Columns("DataGridViewTextBoxColumnkomPrioritaet"), ListSortDirection.Ascending)
    End Sub

    Private Sub ValidatePLZ(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If IsNumeric(e.KeyChar) Then
            ' Acts only when a digit is typed while the box holds four characters. The digit is
            ' appended here, so "1234" plus '5' gives "12345" and triggers the lookup.
            If PerPLZTextBox.Text.Length = 4 Then
                Me.Cursor = Cursors.WaitCursor
                PerPLZTextBox.Text += e.KeyChar
                If PerPLZTextBox.Text.Length = 5 Then
                    PerPLZTextBox.Text = PerPLZTextBox.Text.Substring(0, 5)
                    GetOrt()
                End If
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes the first postal record whose code equals the box text. A match sets town and postcode
    ''' on the entity and moves focus to the town; no match clears the town box. Any exception is
    ''' swallowed, which leaves all fields unchanged.
    ''' </summary>
    Private Sub GetOrt()
        Try
            Dim plz As tblPostleitzahlen
            plz = (From p In db.tblPostleitzahlen
                                            Where p.plzplz = PerPLZTextBox.Text
                                            Select p).FirstOrDefault
            If plz IsNot Nothing Then
                _person.perort = plz.plzOrt
                _person.perplz = plz.plzplz
                PerortTextBox.Focus()
            Else
                PerortTextBox.Text = ""
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ValidateOrt(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Char.IsLetter(e.KeyChar) = True Then
            Me.Cursor = Cursors.WaitCursor
            ' The current text plus the typed letter plus "*" forms a prefix pattern; "Ber" plus
            ' 'l' matches every town that starts with "Berl".
            Dim aew As String = PerortTextBox.Text & e.KeyChar & "*"
            If aew.Length > 1 Then
                Try
                    Dim q As IQueryable(Of String) = (From p In db.tblPostleitzahlen
                                   Where p.plzOrt Like aew).Select(Function(p) p.plzOrt & "(" & p.plzplz & ")")
                    ' The suggestion list is replaced on a match and cleared otherwise. In both
                    ' cases the letter is appended by hand, because the keypress is marked handled
                    ' below.
                    If q.Count > 0 Then
                        Dim collection As Windows.Forms.AutoCompleteStringCollection
                        collection = New Windows.Forms.AutoCompleteStringCollection
                        collection.AddRange(q.ToArray)
                        PerortTextBox.AutoCompleteCustomSource = collection
                        PerortTextBox.Text &= e.KeyChar
                    Else
                        Me.PerortTextBox.AutoCompleteCustomSource = Nothing
                        PerortTextBox.Text &= e.KeyChar
                    End If
                Catch ex As Exception
                End Try
            Else
                PerortTextBox.AutoCompleteCustomSource = Nothing
                PerortTextBox.Text &= e.KeyChar
            End If

            ' Setting Text moves the caret, so it is put back at the end for the next letter.
            PerortTextBox.SelectionStart = PerortTextBox.Text.Length
            PerortTextBox.ScrollToCaret()
            ' The letter was added above, so the text box must not add it a second time.
            e.Handled = True
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub perKilometerTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles perKilometerTextBox.Validating
        ' An empty box becomes 0 and passes validation. Non-numeric text shows a message and
        ' cancels, which keeps focus in the box.
        If perKilometerTextBox.Text.Length = 0 Then
            perKilometerTextBox.Text = 0
            e.Cancel = False
        ElseIf IsNumeric(perKilometerTextBox.Text) = False Then
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Bitte nur gültige Eingaben machen...")
            e.Cancel = True
        End If
    End Sub

    Private Sub PerOrtTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PerortTextBox.KeyPress
        ValidateOrt(sender, e)
    End Sub

    Private Sub PerortTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PerortTextBox.Leave
        If PerortTextBox.Text.Length > 0 Then
            ' An autocomplete entry "Town(12345)" splits into "Town" and "12345)". Mid then drops
            ' the closing bracket. Text without "(" leaves the entity untouched.
            Dim s() As String = PerortTextBox.Text.Split("(")
            If s.Length > 1 Then
                _person.perort = s.First
                _person.perplz = Mid(s.Last, 1, s.Last.Length - 1)
            End If
        End If
    End Sub

    Private Sub PerPLZTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PerPLZTextBox.KeyPress
        ValidatePLZ(sender, e)
    End Sub

    Private Sub PerPLZTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PerPLZTextBox.Leave
        ' Longer input is cut to five characters before the lookup, so "123456" is looked up as
        ' "12345".
        If PerPLZTextBox.Text.Length >= 5 Then
            PerPLZTextBox.Text = PerPLZTextBox.Text.Substring(0, 5)
            GetOrt()
        End If
    End Sub

    Private Sub PerPLZTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PerPLZTextBox.Validating
        ' Leave fires before Validating, so this repeats the lookup on text that Leave has already
        ' cut to five characters.
        If PerPLZTextBox.Text.Length >= 5 Then
            GetOrt()
        End If
    End Sub


    ''' <summary>
    ''' Der Höhe angleichen
    ''' </summary>
    Private Sub uc_person_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Stretches the communication group to the control's bottom with a 5-pixel margin. Any
            ' layout exception is ignored.
            gbKommunikation.Height = Me.Height - gbKommunikation.Top - 5
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Exposes the entity that this control edits and that the postcode and town handlers write
    ''' into.
    ''' </summary>
    Public ReadOnly Property SelectedPersonObject As tblpersonen
        Get
            Return _person
        End Get
    End Property

    Private Sub TblkommunikationBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TblkommunikationBindingSource.AddingNew
        'muss soviel überschrieben werden, damit die higher Order Berechnung auch benutzerAbhängig ist
        Dim t As New tblkommunikation
        ' The default 10 applies when there is no person or no communication rows.
        Dim highOrder As New Decimal(10)
        If Not _person Is Nothing Then
            If Not _person.tblkommunikation Is Nothing Then
                If Person.tblkommunikation.Count > 0 Then
                    highOrder = _person.tblkommunikation.Max(Function(x) x.kompriorität).Value
                    ' Rounds the highest existing priority down to a multiple of ten and adds ten,
                    ' so a maximum of 23 gives 20 and then 30.
                    highOrder = Math.Floor(highOrder / 10) * 10
                    highOrder += 10
                End If
            End If
        End If
        t.kompriorität = Convert.ToInt32(highOrder)
        ' New rows start hidden from both print and screen.
        t.komShowOnPrint = False
        t.komShowOnScreen = False
        ' Hands the prepared entity to the binding source in place of a default-constructed one.
        e.NewObject = t
    End Sub
End Class
