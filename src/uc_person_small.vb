''' <summary>
''' A Windows Forms user control that shows one person's name, address, phone numbers and first
''' e-mail address, and lets the user pick another record or clear the current one. A record arrives
''' through Person, which also takes its title and communication list, or through perid, which runs
''' SetBindings and then DataToForm. The address button opens a selection dialog and stores the
''' chosen id in _perid or, in Fachdienst mode, in _fdiid. It then redisplays the record and raises
''' person_changed. The delete button asks for confirmation, clears the control and raises the same
''' event with id 0.
''' </summary>
Public Class uc_person_small
    Dim personListe As IQueryable(Of tblpersonen)
    Private _person As tblpersonen

    ''' <summary>
    ''' Sent to the selection dialog as its filter, except in address mode with a loaded person,
    ''' where an empty filter is sent.
    ''' </summary>
    Public FilterString As String
    Private _titel As tbltitel
    Private _infoOnly As Boolean
    Private _kommListe As IEnumerable(Of tblkommunikation)
    Public db As PersonenDataContext
    ''' <summary>
    ''' Raised after a confirmed selection or after clearing; neither raise site fills Telefon or
    ''' Email in the payload.
    ''' </summary>
    Public Event person_changed(ByVal sender As Object, ByVal e As selected_person)
    Private _IstFachdienst As Boolean = False
    Private _fdiid As Integer
    Private ChangedPerson As tblpersonen
    Private _toolTip As ToolTip
    ''' <summary>
    ''' Maps straight onto the button's Enabled state, and DataToForm sets it back to True each time
    ''' it fills the form.
    ''' </summary>
    Public Property AllowAddAddress() As Boolean
        Get
            Return btnAdresse.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnAdresse.Enabled = value
        End Set
    End Property

    Public Property IstFachdienst() As Boolean
        Get
            Return _IstFachdienst
        End Get
        Set(ByVal value As Boolean)
            _IstFachdienst = value
            ' Only True swaps the image, so setting False later keeps the ambulance image.
            If _IstFachdienst Then btnAdresse.Image = My.Resources.ambulance
        End Set
    End Property
    Public Property fdiid() As Integer
        Get
            Return _fdiid
        End Get
        Set(ByVal value As Integer)
            _fdiid = value
        End Set
    End Property
    Public Property GroupBoxTitel() As String
        Get
            Return gbNameSmall.Text
        End Get
        Set(ByVal value As String)
            gbNameSmall.Text = value
        End Set
    End Property
    Private _perid As Integer

    ''' <summary>
    ''' Zero clears the fields and disables the map button. Any other id runs SetBindings before
    ''' DataToForm, which reads _person, _titel and _kommListe, so those must be set by then.
    ''' </summary>
    Public Property perid() As Integer
        Get
            Return _perid
        End Get
        Set(ByVal value As Integer)
            _perid = value
            If _perid = 0 Then
                ClearForm()
                btnKarte.Enabled = False
            Else
                SetBindings()
                DataToForm()
            End If
        End Set
    End Property

    Private Sub gbNameSmall_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles gbNameSmall.Enter
        ' The ToolTip is created on the first enter and reused; its texts are reassigned on every
        ' enter.
        If _toolTip Is Nothing Then _toolTip = New ToolTip
        Dim tt As ToolTip = _toolTip
        tt.IsBalloon = True
        tt.UseAnimation = True
        tt.UseFading = True
        tt.SetToolTip(Me.btnAdresse, "Adresse aus Adressverwaltung holen oder neue anlegen")
        tt.SetToolTip(Me.btnKarte, "Adresse in Google Maps anzeigen")

    End Sub

    Private Sub uc_person_small_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BackColorChanged
        ' Transparent is skipped so child controls keep their own colours.
        If Me.BackColor <> Color.Transparent Then
            SetBackColor(Me, Me.BackColor)
        End If
    End Sub
    ''' <summary>
    ''' Recurses, so nested containers at any depth get the colour.
    ''' </summary>
    Private Sub SetBackColor(ByVal ctl As Control, ByVal Color As Color)
        For Each childCtl As Control In ctl.Controls
            childCtl.BackColor = Color
            SetBackColor(childCtl, Color)
        Next
    End Sub

    Private Sub uc_person_small_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only the group box and its direct children are coloured here, while BackColorChanged
        ' reaches every depth.
        If Me.BackColor <> Color.Transparent Then
            gbNameSmall.BackColor = Me.BackColor
            For Each ctl As Control In gbNameSmall.Controls
                ctl.BackColor = Me.BackColor
            Next
        End If

    End Sub

  
    Private Sub btnKarte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKarte.Click
        ' Uses the town and street as displayed, not the record's fields.
        ahoTools.GoogleMaps(TextBoxOrt.Text, TextBoxStrasse.Text)
    End Sub

    Private Sub btnAdresse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdresse.Click

        Dim ph As fpflege

        If _IstFachdienst Then
            ph = New ffachdienst
        Else
            ph = New fadressverwaltung

        End If

        With ph

            ' With a person loaded, Fachdienst mode sends _fdiid plus the caller's filter, and
            ' address mode sends _perid with an empty filter. Without a person only the filter is
            ' set.
            If Not _person Is Nothing Then
                If _IstFachdienst Then
                    .id_filter = _fdiid
                    .FilterString = FilterString

                Else
                    .id_filter = _perid

                    .FilterString = ""
                End If
            Else
                .FilterString = FilterString
            End If

            .ToolStripButton_Copy.Enabled = False
            .SelectButtonSichtbar = True
            ' ShowDialog blocks until the dialog closes, so the Cancel and SelectedID checks below
            ' see the user's final choice.
            .ShowDialog()


        End With

        ' Only a confirmed choice with an id above zero changes state. A cancel or id 0 leaves
        ' everything as it was.
        If Not ph.Cancel And ph.SelectedID > 0 Then
            If Me.IstFachdienst Then
                _fdiid = ph.SelectedID
            Else
                _perid = ph.SelectedID
            End If


            ' The payload below is read from _person, so SetBindings must run first.
            SetBindings()


            Dim p As New selected_person
            With p
                .id = _person.perid
                .name1 = _person.perName1
                .name2 = _person.perName2
                .name3 = _person.pername3
                .strasse = _person.perstr
                .plz = _person.perplz
                .ort = _person.perort
            End With
            DataToForm()

            RaiseEvent person_changed(Me, p)
        End If
        ' Reached for both outcomes, so the dialog is always disposed.
        ph.Dispose()

    End Sub
#Region "Formularhandling"

    ''' <summary>
    ''' Only the text fields are emptied; _person, _perid and the button states are left to the
    ''' callers.
    ''' </summary>
    Private Sub ClearForm()

        TextBoxName1.Text = ""
        TextBoxStrasse.Text = ""
        TextBoxOrt.Text = ""
        TextBoxPLZ.Text = ""
        TextBoxTelefon.Text = ""
        EmailLink.Text = ""

    End Sub

    Private Sub DataToForm()

        Dim _titelText As String = ""

        ' The trailing space separates the title from the name. For example, titname "Dr." with
        ' perName2 "A" and perName1 "B" gives "Dr. A B".
        If _titel IsNot Nothing Then _titelText = _titel.titname & " "

        Dim _komms As IEnumerable(Of tblkommunikation)

        With _person
            ' A per_adaid of 1 shows the name on one line, first name first and with the title.
            ' Any other value shows perName1 and perName2 on two lines without a title.
            If .per_adaid = 1 Then
                Me.TextBoxName1.Text = _titelText & .perName2 & " " & .perName1
            Else
                Me.TextBoxName1.Text = .perName1 & vbCrLf & .perName2
            End If

            Me.TextBoxStrasse.Text = .perstr
            Me.TextBoxOrt.Text = .perort
            Me.TextBoxPLZ.Text = .perplz

            Me.TextBoxTelefon.Text = ""


            If _kommListe.Count > 0 Then

                ' Keeps entries flagged for the screen with a non-null text; the loop then skips
                ' e-mail entries, detected by "@".
                Dim _tmp As List(Of tblkommunikation) = _kommListe.Where(Function(x) x.komShowOnScreen = True AndAlso x.komeintrag IsNot Nothing).ToList

                Me.TextBoxTelefon.Text = ""

                Dim i As Int16
                i = 0
                For Each k As tblkommunikation In _tmp
                    If Not k.komeintrag.Contains("@") Then

                        ' i counts the entries already written, so the separator appears only
                        ' between them. For example, "Tel: 1" and "Fax: 2" give "Tel: 1 / Fax: 2".
                        If i > 0 Then Me.TextBoxTelefon.Text += " / "

                        i += 1

                        Me.TextBoxTelefon.Text += k.komtyp & ": " & k.komeintrag

                    End If


                Next
            End If
        End With

        ' Reads _person.tblkommunikation, not _kommListe, and ignores komShowOnScreen; the lowest
        ' kompriorität comes first.
        Dim _EmailKomm = From komm In _person.tblkommunikation
                         Order By komm.kompriorität
                         Where komm.komeintrag IsNot Nothing AndAlso komm.komeintrag.Contains("@")
                         Select komm

        If _EmailKomm IsNot Nothing Then
            Try
                ' Count and First run the query, and any exception there leaves the link empty.
                If _EmailKomm.Count > 0 Then
                    Me.EmailLink.Text = _EmailKomm.First.komeintrag
                Else
                    Me.EmailLink.Text = ""

                End If
            Catch ex As Exception
                Me.EmailLink.Text = ""
            End Try
        End If
        Me.btnAdresse.Enabled = True
        Me.btnKarte.Enabled = True

    End Sub

    ''' <summary>
    ''' Declared without a type, so these return Object holding the text as displayed.
    ''' </summary>
    Public ReadOnly Property Telefon()
        Get
            Return Me.TextBoxTelefon.Text
        End Get
    End Property
    Public ReadOnly Property Email()
        Get
            Return Me.EmailLink.Text
        End Get
    End Property

    Public Sub SetForeColor(ByVal Col As Color)
        ' Only direct children of the group box are coloured. An exception on one control is
        ' swallowed so the loop goes on.
        For Each c As Control In Me.gbNameSmall.Controls
            Try
                c.ForeColor = Col
            Catch ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' Event payload: id 0 with empty strings means the selection was cleared.
    ''' </summary>
    Public Structure selected_person
        Public id As Integer
        Public name1 As String
        Public name2 As String
        Public name3 As String
        Public plz As String
        Public ort As String
        Public strasse As String
        Public Telefon As String
        Public Email As String
    End Structure


    Public Property Person() As tblpersonen
        Get
            Return _person
        End Get
        Set(ByVal Value As tblpersonen)
            ' Unlike perid, this setter does not call SetBindings or raise person_changed. A null
            ' value clears the text but leaves _perid and the buttons as they were.
            _person = Value
            If _person Is Nothing Then
                ClearForm()
            Else
                _titel = _person.tbltitel
                _perid = Person.perid
                _kommListe = _person.tblkommunikation
                DataToForm()
            End If
        End Set
    End Property
    Public WriteOnly Property EnableKarteButton() As Boolean
        Set(ByVal value As Boolean)
            btnKarte.Enabled = value
        End Set
    End Property
    Private Sub EmailLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailLink.Click
        ' An empty link does nothing; otherwise the mailto URI goes to the system's default mail
        ' handler.
        If Me.EmailLink.Text.Length > 0 Then
            System.Diagnostics.Process.Start("mailto:" & Me.EmailLink.Text)
        End If
    End Sub
    Public Property InfoOnly() As Boolean
        Get
            Return _infoOnly
        End Get
        Set(ByVal Value As Boolean)
            ' Hides the map and address buttons; the delete button is not affected.
            _infoOnly = Value
            btnKarte.Visible = Not Value
            btnAdresse.Visible = Not Value


        End Set
    End Property
    Public ReadOnly Property PersonAdresse() As String
        Get
            Dim _adresse As String

            _adresse = ""
            If _person IsNot Nothing Then

                ' Builds a multi-line block: patient number and birth date from the first
                ' tblPatienten row, then title and name, street, postal code with town, and the
                ' main phone. With no person it returns an empty string.
                _adresse += "ID: " & _person.tblPatienten.FirstOrDefault.patNummer & vbCrLf
                _adresse += "geb: " & CStr(_person.tblPatienten.FirstOrDefault.patGeburtstag.Date) & vbCrLf
                If _titel IsNot Nothing Then _adresse += _titel.titname & " "

                With _person
                    _adresse += .perName2 & " " & .perName1
                    _adresse += vbCrLf & .perstr & vbCrLf & .perplz & " " & .perort
                    _adresse += _
                        vbCrLf & "Tel:" & ahoTools.HauptTelefonNummer(_person)
                End With
            Else
                _adresse = ""
            End If

            Return _adresse
        End Get
    End Property

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click


        ' Clearing happens only after the user confirms.
        If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = MsgBoxResult.Yes Then

            ' Forgets the person and _perid but not _fdiid. The event then reports id 0.
            ClearForm()
            _person = Nothing
            _perid = 0

            Dim p As New selected_person
            With p
                .id = 0
                .name1 = ""
                .name2 = ""
                .name3 = ""
                .strasse = ""
                .plz = ""
                .ort = ""

            End With
            RaiseEvent person_changed(Me, p)
        End If
    End Sub

#End Region

End Class
