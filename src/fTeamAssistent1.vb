' Records a team meeting as one group entry plus one progress entry for each checked staff member,
' all tied to one patient and one service. On load, the form binds active patients and services
' and the staff list from a single fresh data context, then resets the inputs. Choosing a service
' rebuilds the participant check boxes and pre-checks staff assigned to that service's work area.
' The time fields are checked as numbers, reformatted to two decimals on leave and summed into the
' total, and changing either date recomputes the systemic time in hours. Saving submits the group
' row first, copies its generated key into every progress row, submits those rows and locks the
' form until Add starts a new entry.
Imports ahoTools
Public Class fTeamAssistent1
    Public db As PersonenDataContext
    ''' <summary>
    ''' True from each AddNew until SaveNewItem reaches its end, so it stays True whenever a save
    ''' exits early or throws.
    ''' </summary>
    Public Cancel As Boolean = True
    Public PatientName As String = "Max Mustermann"
    Public _Patient As tblPatienten
    Public Leistung As tblleistungen
    ''' <summary>
    ''' Rebuilt on every save; after a save it holds exactly the progress rows inserted for the
    ''' checked participants.
    ''' </summary>
    Public NewVerlauf As List(Of tblVerlauf)
    ''' <summary>
    ''' True means the patient is picked in the combo box. Setting the Patient property clears it,
    ''' after which AddNew preselects that patient and EnableControls keeps the patient group box
    ''' disabled.
    ''' </summary>
    Private _PatientenAuswahl As Boolean = True
    ''' <summary>
    ''' Active services ordered by text; FillTeilnehmer looks up the chosen service here by
    ''' SelectedLstID rather than querying the database again.
    ''' </summary>
    Private _LeistungsListe As New List(Of tblleistungen)
    ''' <summary>
    ''' Filled in SetBindings with all staff sorted by surname, then narrowed to those with mitaktiv
    ''' set.
    ''' </summary>
    Private _AktiveMitarbeiterListe As List(Of tblMitarbeiter)

    Private Enum FormStati As Integer
        AddNew = 0
        Saved = 1
    End Enum
    ''' <summary>
    ''' Written only through BearbeitungsStatus so that the control and toolbar states change
    ''' together with it.
    ''' </summary>
    Private _BearbeitungsStatus As FormStati
    Private _KeepTeilnehmer As Boolean
    ''' <summary>
    ''' Zero means no service has been chosen yet; FillTeilnehmer then leaves every staff box
    ''' checked.
    ''' </summary>
    Public SelectedLstID As Integer
    ''' <summary>
    ''' Setting DataSource during Load raises SelectedIndexChanged on both combo boxes; this flag
    ''' makes those handlers return early until Load has finished.
    ''' </summary>
    Private Loading As Boolean
    Private Summe As Decimal

    Private Sub fTeamAssistent1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Must be set before SetBindings, because binding the combo boxes fires their change
        ' handlers.
        Loading = True
        UcRTFTextBoxBeschreibung.gbTextBox.Text = "detaillierte Leistungsbeschreibung"
        SetBindings()
        AddNew()
        Loading = False
    End Sub
    Private Sub AddNew()
        Cancel = True
        BearbeitungsStatus = FormStati.AddNew
        ' Starts the next meeting where the previous one ended. Setting DatumVon raises its
        ' ValueChanged handler, which rewrites the systemic time before it is reset to "0" below.
        If Not DatumBis Is Nothing Then DatumVon.Value = DatumBis.Value
        LabelArbeitsbereich.Text = ""
        LabelPatient.Text = ""
        UcRTFTextBoxBeschreibung.TextBox.Text = ""
        vlfKommentarTextBox.Text = ""
        ' Built after the start date has been copied, so the title carries the new start time.
        TextBoxTitel.Text = "Teambesprechung am " & DatumVon.Value.ToString
        vlfFahrtZeitextBox.Text = "0"
        vlfKilometerTextBox.Text = "0"
        vlfZeitPatientTextBox.Text = "0"
        vlfZeitAngehoerigeTextBox.Text = "0"
        vlfZeitSystemischTextBox.Text = "0"

        'Textparameter eintragen ... und sonst ?
        If Not _PatientenAuswahl Then
            ' During Load the combo handler exits early on Loading, so the address label has to be
            ' filled here directly.
            PatientenComboBox.SelectedItem = _Patient
            LabelPatient.Text = _Patient.tblpersonen.Adresse(False)
        End If
    End Sub

    ''' <summary>
    ''' AddNew enables the inputs and Save and disables Add; Saved does the reverse, so a saved
    ''' entry cannot be saved twice without pressing Add.
    ''' </summary>
    Private Property BearbeitungsStatus() As FormStati
        Get
            Return Me._BearbeitungsStatus
        End Get
        Set(ByVal value As FormStati)
            Select Case value
                Case FormStati.AddNew
                    EnableControls(True)
                    ToolStripSave.Enabled = True
                    ToolStripAdd.Enabled = False
                Case FormStati.Saved
                    EnableControls(False)
                    ToolStripSave.Enabled = False
                    ToolStripAdd.Enabled = True
            End Select

            Me._BearbeitungsStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Walks only the form's top-level controls; children follow their container's Enabled state.
    ''' Controls whose type name is ToolStrip are skipped so Save and Add stay reachable.
    ''' </summary>
    Public Sub EnableControls(ByVal value As Boolean)
        For Each ctrl As Control In Me.Controls
            If ctrl.GetType().Name.ToUpper <> "TOOLSTRIP" Then
                ctrl.Enabled = value
            End If
        Next
        ' In fixed-patient mode the patient group stays locked even while all other inputs are
        ' enabled.
        If value And (Not _PatientenAuswahl) Then gbPatient.Enabled = False
    End Sub
    Private Sub SetBindings()
        ' All later queries and both inserts use this one context, so entities taken from the
        ' combo boxes belong to the context that SaveNewItem submits on.
        db = New PersonenDataContext
        With PatientenComboBox
            ' The sort key comes from a method delegate, so the active patients are fetched first
            ' and then sorted in memory by OrderPatienten.
            .DataSource = (From x In db.tblPatienten Where x.pataktiv = True).OrderBy(AddressOf OrderPatienten).ToList
            .ValueMember = "patid"
            .DisplayMember = "ZunameVorname"
            .SelectedValue = "patid"
        End With
        ' Kept in a field as well as bound, because FillTeilnehmer searches it by lstid.
        _LeistungsListe = (From y In db.tblleistungen Where y.lstActive = True Order By y.lsttext).ToList
        With LeistungenComboBox
            Try
                .DataSource = _LeistungsListe
                .DisplayMember = "lsttext"
                .ValueMember = "lstid"
                .SelectedValue = "lstid"
            Catch ex As Exception
            End Try
        End With

        ' All staff are loaded sorted by surname, then filtered to active ones in memory; if the
        ' filter throws, the unfiltered list remains.
        _AktiveMitarbeiterListe = (From x In db.tblMitarbeiter Order By x.tblpersonen.perName1).ToList()
        Try
            _AktiveMitarbeiterListe = _AktiveMitarbeiterListe.Where(Function(x) x.mitaktiv).ToList
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sort key is perName1 with perName2 appended directly, with no separator; for example
    ''' "Muster" and "Anna" give "MusterAnna", and a null perName2 leaves just "Muster".
    ''' </summary>
    Private Function OrderPatienten(ByVal pat As tblPatienten) As String
        Dim Name As String
        Name = pat.tblpersonen.perName1
        If Not pat.tblpersonen.perName2 Is Nothing Then
            Name &= pat.tblpersonen.perName2
        End If
        Return Name
    End Function
    Private Sub EnableAssistent(ByVal Enable As Boolean)
    End Sub
    ''' <summary>
    ''' Switches the internal text group and the description editor together.
    ''' </summary>
    Private Sub ActivateButton(ByVal Active As Boolean)
        gbInternerText.Enabled = Active
        UcRTFTextBoxBeschreibung.Enabled = Active
    End Sub

    ''' <summary>
    ''' Setting this before the form loads switches it to fixed-patient mode through
    ''' _PatientenAuswahl.
    ''' </summary>
    Public Property Patient() As tblPatienten
        Get
            Return _Patient
        End Get
        Set(ByVal value As tblPatienten)
            _Patient = value
            _PatientenAuswahl = False
        End Set
    End Property
    ''' <summary>
    ''' Rebuilds gbTeilnehmer with one check box per active staff member, placed by row index j.
    ''' When a service is chosen, only staff assigned to that service's work area start checked;
    ''' otherwise every box starts checked.
    ''' </summary>
    Public Sub FillTeilnehmer()
        'holen gaaanz einfach nur alle zur Auswahl stehenden ... 

        Dim AnzahlMitarbeiter As Integer = _AktiveMitarbeiterListe.Count

        'Bereichsauswahl oder die komplette Auswahl

        Dim leistung As tblleistungen = Nothing
        Dim nz As Integer = 0

        If SelectedLstID > 0 Then
            leistung = (From x In _LeistungsListe Where x.lstid = SelectedLstID).FirstOrDefault
            ' nz is the work area id that each staff member's area assignments are compared
            ' against.
            nz = leistung.tblArbeitsbereiche.berid
            gbTeilnehmer.Text = "mögliche Teilnehmer im Arbeitsbereich " & leistung.tblArbeitsbereiche.bername()
        Else
            gbTeilnehmer.Text = "mögliche Teilnehmer"
        End If

        'die zutreffenden abgrasen und positionieren ... 
        Dim j As Integer = 0
        ' Clears the old boxes, so any check marks set for the previous service are lost.
        gbTeilnehmer.Controls.Clear()
        For Each mitarb As tblMitarbeiter In _AktiveMitarbeiterListe
            With mitarb
                Try

                    Dim checked As Boolean = True
                    'nur den Bereich ... NICHT die Oberbereiche
                    If SelectedLstID > 0 Then
                        If leistung Is Nothing Then
                            checked = False
                        Else
                            ' Exact match only: with nz = 3, a person assigned to areas 1 and 3 is
                            ' checked, while a person assigned only to area 1 is not.
                            checked = mitarb.tblMitarbeiterArbeitsbereiche.Where(Function(x) x.mtt_berid = nz).Count > 0
                        End If
                    End If
                    ' mitid goes in with each box, and SaveNewItem later reads the staff id back
                    ' from the box's Tag.
                    gbTeilnehmer.Controls.Add(ahoTools.CheckBoxListItem(.tblpersonen.NameVorName, "cb" & j.ToString, RightToLeft.No, 5, .mitid, j, gbTeilnehmer.Width, 10, 23, 23, checked))

                    ' j advances only after a box is added, so a staff member that throws leaves
                    ' no gap in the row positions.
                    j += 1
                Catch ex As Exception
                End Try
            End With
        Next
    End Sub

    Private Sub DatumBis_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatumBis.ValueChanged
        ChangeZeitSystemisch()
    End Sub
    ''' <summary>
    ''' Hours come from the difference in seconds divided by 3600; for example 09:00 to 10:30 gives
    ''' 5400 / 3600 = 1.5, shown as "1.50". An end before the start gives a negative value.
    ''' </summary>
    Private Sub ChangeZeitSystemisch()
        Dim vars As Double
        vars = DateDiff(DateInterval.Second, DatumVon.Value, DatumBis.Value) / 3600
        vlfZeitSystemischTextBox.Text = vars.ToString("##0.00")

        MakeSumme()
    End Sub
    ''' <summary>
    ''' The participant rows are built first. The group row is then submitted so the database
    ''' generates gvlid, which every participant row then references. Participant rows go in with a
    ''' second SubmitChanges, one row per checked box.
    ''' </summary>
    Private Sub SaveNewItem()

        ' Blocks saving while the total box is empty; the total is filled by MakeSumme.
        If ZeitGesamt.Text Is Nothing Then
            ahoTools.msg(DialogArt.Benutzerinformation, "Sie haben noch keine Zeit eingegeben")
            Exit Sub
        ElseIf ZeitGesamt.Text.Length = 0 Then
            ahoTools.msg(DialogArt.Benutzerinformation, "Sie haben noch keine Zeit angegeben")
            Exit Sub
        End If

        ' Compared in whole minutes, so start and end within the same minute count as identical,
        ' and only a Yes answer lets the save continue.
        If DateDiff(DateInterval.Minute, DatumVon.Value, DatumBis.Value) = 0 Then
            If ahoTools.msg(DialogArt.Nachfrage_Ja_Nein, "Von- und Bis-Zeit sind identisch. Haben Sie diese bereits angegeben?") <> MsgBoxResult.Yes Then Exit Sub
        End If
        ' The Text property is passed ByRef, so an empty kilometre box is written back as "0"
        ' before CDec reads it below.
        If ZahlenFehler(vlfKilometerTextBox.Text) Then Exit Sub

        Dim neueGruppe As tblGruppenVerlauf

        'erweitern- neuer Eintrag Gruppenverlauf für die Idee dahinter erzeuge ich mir einen neuen Gruppeneintrag
        Dim gvlid As Integer


        ' i becomes the group sort order, so the first checked box gets 0.
        Dim i As Integer = 0
        NewVerlauf = New List(Of tblVerlauf)
        For Each ctrl In gbTeilnehmer.Controls
            ' Only check boxes are considered, matched by their type name.
            If ctrl.GetType().Name.ToLower = "checkbox" Then
                Dim ctrlCheckbox As CheckBox = ctrl
                If ctrlCheckbox.Checked Then
                    Dim mitarbhelp As ahoTools.Hilfsobject
                    mitarbhelp = New ahoTools.Hilfsobject

                    mitarbhelp.ItemIDval = ctrlCheckbox.Tag

                    Dim mitarb As tblMitarbeiter
                    ' Looks up the staff row in the same context by the id held in the box's Tag.
                    mitarb = (From m In db.tblMitarbeiter Where m.mitid = mitarbhelp.ItemIDval).FirstOrDefault

                    Dim neuerVerlauf As tblVerlauf
                    neuerVerlauf = New tblVerlauf
                    With neuerVerlauf
                        ' Leistung and _Patient are read for every row, so a service and a patient
                        ' have to be selected before saving.
                        .vlf_lstID = Leistung.lstid
                        .vlf_mitid = mitarb.mitid
                        .vlf_patid = _Patient.patid
                        ' gvlid still holds its default value here; the loop after the group
                        ' insert overwrites it on every row.
                        .vlf_gvlid = gvlid
                        .vlfGruppenSortierung = i
                        ' Only the first row gets the comment and kilometres. For every later row
                        ' the description box is cleared first, so only the first row's Rtf
                        ' carries the text the user entered.
                        If i = 0 Then
                            .vlfKommentar = vlfKommentarTextBox.Text
                            .vlfKilometer = CDec(vlfKilometerTextBox.Text)
                        Else
                            'der Rest ist leer ...
                            UcRTFTextBoxBeschreibung.TextBox.Text = ""
                            .vlfKilometer = 0
                        End If
                        .vlfBeschreibung = UcRTFTextBoxBeschreibung.TextBox.Rtf
                        .vlfDatumVon = DatumVon.Value
                        .vlfDatumBis = DatumBis.Value
                        .vlfFahrtZeit = CDec(vlfFahrtZeitextBox.Text)
                        .vlfHausbesuch = vlfHausbesuchCheckBox.Checked
                        .vlfIstRufBereitschaft = vlfIstRufbereitschaftCheckBox.Checked
                        .vlfZeitAngehoerige = CDec(vlfZeitAngehoerigeTextBox.Text)
                        .vlfZeitPatient = CDec(vlfZeitPatientTextBox.Text)
                        .vlfZeitSystemisch = CDec(vlfZeitSystemischTextBox.Text)
                    End With
                    NewVerlauf.Add(neuerVerlauf)
                    i += 1

                End If
            End If
        Next
        ' The group row holds only the title; the participants point to it through vlf_gvlid.
        neueGruppe = New tblGruppenVerlauf()
        With neueGruppe
            .gvlText = TextBoxTitel.Text
        End With
        db.tblGruppenVerlauf.InsertOnSubmit(neueGruppe)
        ' The first submit inserts the group row so that the database generates gvlid, which is
        ' read back on the next line.
        db.SubmitChanges()
        gvlid = neueGruppe.gvlid
        For Each v As tblVerlauf In NewVerlauf
            v.vlf_gvlid = gvlid
        Next
        db.tblVerlauf.InsertAllOnSubmit(NewVerlauf)
        ' The second submit inserts all participant rows carrying the real group id.
        db.SubmitChanges()
        BearbeitungsStatus = FormStati.Saved
        ' In free-pick mode this clears the patient; the combo handler then sets _Patient to
        ' Nothing, so the next entry needs a new choice.
        If _PatientenAuswahl Then PatientenComboBox.SelectedIndex = -1
        Cancel = False
    End Sub

    Private Sub von_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                                        DatumVon.ValueChanged, DatumVon.ValueChanged
        ChangeZeitSystemisch()
    End Sub
    Private Sub lblZeitamPatienten_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Returns True at once when the working-time check is off or a home visit is set. Otherwise it
    ''' flags a weekend start, a start before ArbeitStart or an end after ArbeitEnde. Times are
    ''' compared as strings, so "07:30:00" sorts before "08:00" when both use zero-padded hh:mm.
    ''' </summary>
    Private Function CheckActualTimesForRB() As Boolean
        Dim OK As Boolean = True
        Dim useArbeitszeit As Boolean
        useArbeitszeit = Defaults.IstArbeitszeitPrüfung
        If Not useArbeitszeit Then Return True

        If vlfHausbesuchCheckBox.Checked Then
            Return True
        End If

        Dim dialres As MsgBoxResult

        Dim falseWorkingTime As Boolean = False
        If DatumVon.Value.DayOfWeek = DayOfWeek.Saturday Or DatumVon.Value.DayOfWeek = DayOfWeek.Sunday Then
            falseWorkingTime = True
        ElseIf DatumVon.Value.TimeOfDay.ToString < Defaults.ArbeitStart Then
            falseWorkingTime = True
        ElseIf DatumBis.Value.TimeOfDay.ToString > Defaults.ArbeitEnde Then
            falseWorkingTime = True
        End If
        If falseWorkingTime Then
            dialres = msg(DialogArt.Nachfrage_Ja_Nein_Abbruch, _
                                                       "Sie haben Arbeitszeiten eingetragen, die ausßerhalb Ihrer Kernarbeitszeiten (Mo-Fr " & _
                                                       Defaults.ArbeitStart & "-" & _
                                                           Defaults.ArbeitEnde & ") eingetragen, ohne das " & _
                                                       "Rufbereitschaftskennzeichen zu setzen. Soll das Rufbereitschaftkennzeichen jetzt gesetzt werden?")

            ' Cancel returns False, so nothing should be saved; No keeps the times unchanged; Yes
            ' sets the on-call flag. Both No and Yes return True.
            Select Case dialres
                Case Windows.Forms.DialogResult.Cancel
                    OK = False
                    msg(DialogArt.Benutzerinformation, "Daten werden nicht gespeichert.")
                Case Windows.Forms.DialogResult.No
                    OK = True
                Case Windows.Forms.DialogResult.Yes
                    vlfIstRufbereitschaftCheckBox.Checked = True
                    OK = True
            End Select
        End If
        Return OK
    End Function
    ''' <summary>
    ''' Leave fires before Validating, so a numeric entry is reformatted first, for example "3" to
    ''' "3.00" in the current culture; non-numeric text is left unchanged for Validating to reject.
    ''' </summary>
    Private Sub vlfZeitAngehoerigeTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vlfZeitAngehoerigeTextBox.Leave
        'Szenario ... er bearbeitet ... dann verzeihen muss er kann
        If ZahlenFehler(vlfZeitAngehoerigeTextBox.Text) = False Then
            Try
                Dim CurDec As Decimal = CDec(vlfZeitAngehoerigeTextBox.Text)
                vlfZeitAngehoerigeTextBox.Text = CurDec.ToString("F2")
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub vlfZeitAngehoerigeTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                                        vlfZeitAngehoerigeTextBox.Validated
        MakeSumme()
    End Sub
    Private Sub vlfZeitAngehoerigeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfZeitAngehoerigeTextBox.Validating
        ' Cancelling keeps the focus in the box until the text is numeric or empty.
        e.Cancel = ZahlenFehler(vlfZeitAngehoerigeTextBox.Text)
    End Sub
    Private Sub vlfZeitPatientTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vlfZeitPatientTextBox.Leave
        'Szenario ... er bearbeitet ... dann verzeihen muss er kann
        If ZahlenFehler(vlfZeitPatientTextBox.Text) = False Then
            Try
                Dim CurDec As Decimal = CDec(vlfZeitPatientTextBox.Text)
                vlfZeitPatientTextBox.Text = CurDec.ToString("F2")
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub vlfZeitPatientTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                                        vlfZeitPatientTextBox.Validated
        MakeSumme()
    End Sub
    Private Sub vlfZeitPatientTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfZeitPatientTextBox.Validating
        e.Cancel = ZahlenFehler(vlfZeitPatientTextBox.Text)
    End Sub
    Private Sub vlfZeitSystemischTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vlfZeitSystemischTextBox.Leave
        'Szenario ... er bearbeitet ... dann verzeihen muss er kann
        If ZahlenFehler(vlfZeitSystemischTextBox.Text) = False Then
            Try
                Dim CurDec As Decimal = CDec(vlfZeitSystemischTextBox.Text)
                vlfZeitSystemischTextBox.Text = CurDec.ToString("F2")
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub vlfZeitSystemischTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                                        vlfZeitSystemischTextBox.Validated
        MakeSumme()
    End Sub
    Private Sub vlfZeitSystemischTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfZeitSystemischTextBox.Validating
        e.Cancel = ZahlenFehler(vlfZeitSystemischTextBox.Text)
    End Sub
    ''' <summary>
    ''' A null value is not an error, and an empty value becomes "0"; because the argument is ByRef,
    ''' that "0" is copied back into the text box when a Text property is passed. Non-numeric text
    ''' shows a message and returns True, boxed as Object.
    ''' </summary>
    Private Function ZahlenFehler(ByRef value As String) As Object
        Dim Fehler As Boolean = False
        If value Is Nothing Then
            Return Fehler
        ElseIf value.Length = 0 Then
            value = "0"
            Return Fehler
        End If

        If Not IsNumeric(value) Then
            If Defaults.KommentarUpps.Length > 0 Then
                msg(DialogArt.Systeminformation, " upps...wie soll ich denn damit rechnen? " & "Bitte nur Zahlen eingeben!")
            Else
                msg(DialogArt.Systeminformation, "Bitte nur Zahlen eingeben!")
            End If

            Fehler = True
        End If
        Return Fehler
    End Function
    ''' <summary>
    ''' Adds the patient, relatives and systemic times, and travel time is not included. A field
    ''' that fails to convert is skipped and the previous subtotal is kept; for example "1.50",
    ''' "abc" and "0.75" give 2.25.
    ''' </summary>
    Private Sub MakeSumme()
        Dim V2 As Decimal
        'bisher unkritisch
        Try
            Summe = CDec(vlfZeitPatientTextBox.Text)

        Catch ex As Exception
            Summe = 0
        End Try
        V2 = Summe

        Try
            Summe += CDec(vlfZeitAngehoerigeTextBox.Text)
        Catch ex As Exception
            Summe = V2
        End Try
        V2 = Summe
        Try
            Summe += CDec(vlfZeitSystemischTextBox.Text)
        Catch ex As Exception
            Summe = V2
        End Try
        ' The Decimal is converted to text in the current culture, which is what SaveNewItem
        ' checks for emptiness.
        ZeitGesamt.Text = Summe
    End Sub
    Private Sub vlfFahrtZeitextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vlfFahrtZeitextBox.Leave
        'Szenario ... er bearbeitet ... dann verzeihen muss er kann
        If ZahlenFehler(vlfFahrtZeitextBox.Text) = False Then
            Try
                Dim CurDec As Decimal = CDec(vlfFahrtZeitextBox.Text)
                vlfFahrtZeitextBox.Text = CurDec.ToString("F2")
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub vlfFahrtZeitextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles vlfFahrtZeitextBox.Validating
        e.Cancel = ZahlenFehler(vlfFahrtZeitextBox.Text)
    End Sub

    Private Sub ToolStripSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSave.Click
        SaveNewItem()
    End Sub
    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        SaveNewItem()
    End Sub

    Private Sub PatientenComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientenComboBox.SelectedIndexChanged
        If Loading Then Exit Sub
        With PatientenComboBox
            ' Index -1 also happens after a save in free-pick mode, which clears the patient and
            ' the address label.
            If .SelectedIndex = -1 Then
                _Patient = Nothing
                LabelPatient.Text = ""
            ElseIf .SelectedItem Is Nothing Then

            Else
                _Patient = .SelectedItem
                LabelPatient.Text = _Patient.tblpersonen.Adresse(False)
            End If
        End With
    End Sub

    Private Sub LeistungenComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeistungenComboBox.SelectedIndexChanged
        If Loading Then Exit Sub
        With LeistungenComboBox

            If .SelectedIndex = -1 Then
                Leistung = Nothing
                LabelArbeitsbereich.Text = ""
            ElseIf .SelectedItem Is Nothing Then
            Else
                Leistung = .SelectedItem

                ' SelectedValue is lstid because of ValueMember, and FillTeilnehmer uses it to
                ' find the service's work area.
                SelectedLstID = .SelectedValue
                LabelArbeitsbereich.Text = "Arbeitsbereich: " & Leistung.tblArbeitsbereiche.bername

                'überprüfen obso bereits eine Auswahl getroffen wurde
                'Wenn ja, muss diese auch zurückgesetzt und die Teilnehmer neu gewählt werden

                If (From x In gbTeilnehmer.Controls.Cast(Of Object)().ToList() Where x.Checked = True).Count > 0 Then
                    ' Shown only when some box was already checked, because FillTeilnehmer on the
                    ' next line throws those choices away.
                    ahoTools.msg(DialogArt.Benutzerinformation, "Bitte beachten Sie, dass beim Ändern der Leistungsart entsprechend die Teilnehmer neu gesetzt werden müssen.")
                End If
                FillTeilnehmer()
            End If
        End With
    End Sub

    Private Sub ToolStripAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAdd.Click
        ' Starts a fresh entry on the same data context without reloading the lists.
        AddNew()
    End Sub
End Class
