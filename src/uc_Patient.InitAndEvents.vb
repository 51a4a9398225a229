' Partial patient detail control that initialises, defaults and reacts to the patient record held
' in Patient, keeping the few unbound controls in step with it. SetDefaults and InitControl copy
' the patIstWeiblich flag onto the gender radio buttons, and IsUngebundeneElementeDirty compares
' it back. Person pickers write their selected ids into the record. The death-date, death-place
' and death-comment controls enable one another in a chain. The comment text is cleared in two
' steps: a selection change only raises a flag, and Validated acts on it.
Imports Binarymission.WinFormControls
Imports System.Text
Imports dradedor.dradedorDataContext
Imports selvolioDBLib
Imports System
Imports System.ComponentModel.ProgressChangedEventArgs
Imports System.ComponentModel.RunWorkerCompletedEventArgs
Imports dradedor.common
Partial Public Class uc_Patient
    Inherits uc_detail


#Region "private Members"


#End Region

    ''' <summary>
    ''' Reports changes that bindings cannot see, namely the gender radio buttons. It returns False
    ''' when there is no patient and for unsaved patients (patid of 0 or less), so only stored
    ''' records are compared.
    ''' </summary>
    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        Dim bDirty As Boolean = False

        If Patient Is Nothing Then
            Return False
        End If

        If Patient.patid > 0 Then
            If Not Patient.patIstWeiblich = radioGeschlechtW.Checked Then
                bDirty = True
            End If
        End If


        Return bDirty
    End Function

    ''' <summary>
    ''' Needs a non-null Patient, because With Patient dereferences it. Gender is not data-bound, so
    ''' the radio buttons are set by hand after the defaults are written.
    ''' </summary>
    Public Overrides Sub SetDefaults()
        With Patient
            .patIstWeiblich = True
            .patErstkontakt = Now
            .patGeburtstag = Defaults.GeburtsdatumPatient
            .pat_kstid = Defaults.kstid
            .patAbgerechnet = False
            .patErstKontaktKH = False
            .pataktiv = True
            .patMigrationshintergrund = False
            .pat_vmaidPV = 1
            .pat_vmaidVV = 1
            .patSterbeOrtNachWunsch = False
            .patZuzahlungsBefreit = False
            .pat_vinid = 1
            .patEinnahmeZeiten = Defaults.Zeitplan
            .patZuListen = False
            .patIsPrivatPatient = False
            .patZuListen = True
            .patExport = False

        End With
        If Patient.patIstWeiblich Then
            radioGeschlechtW.Checked = True
        Else
            radioGeschlechtM.Checked = True
        End If


    End Sub
    ''' <summary>
    ''' Makes the delete button visible only when a momentary person id is above zero. It hides the
    ''' button when the id is null, and leaves it unchanged for 0 or negative ids.
    ''' </summary>
    Public Overrides Sub InitControl()
        If Not Patient Is Nothing Then
            If Patient.patIstWeiblich Then
                radioGeschlechtW.Checked = True
            Else
                radioGeschlechtM.Checked = True
            End If
            If Patient.pat_peridMomentan Is Nothing Then
                Ucpersonsmall_momentan.ButtonDelete.Visible = False
            Else
                If Patient.pat_peridMomentan > 0 Then
                    Ucpersonsmall_momentan.ButtonDelete.Visible = True
                End If
            End If

        End If


    End Sub

    Public Overrides Sub Copy(oldid As Integer)

        db.tblPatienten.InsertOnSubmit(Patient)

    End Sub

    Public Property Pat() As tblPatienten
        Get
            Return Patient
        End Get
        Set(ByVal value As tblPatienten)
            Patient = value

        End Set
    End Property
    ''' <summary>
    ''' Acts only on saved patients. SetBindings runs before the person entity is swapped.
    ''' SingleOrDefault leaves tblpersonen as Nothing if no person has id e.id. BringToFront runs in
    ''' every case.
    ''' </summary>
    Private Sub UcPersonSmall_person_changed(ByVal sender As Object, ByVal e As uc_person_small.selected_person) Handles UcPersonSmall.person_changed
        If Not Patient Is Nothing Then
            If Patient.patid > 0 Then
                SetBindings()
                Patient.tblpersonen = db.tblpersonen.SingleOrDefault(Function(p) p.perid = e.id)
                UcPersonSmall.perid = e.id
                ucTabPerson.Person = Patient.tblpersonen
                ucTabPerson.Enable(False)
            End If
        End If
        BringToFront()

    End Sub
    ''' <summary>
    ''' Throws if Patient is Nothing; unlike Patientenadresse it has no guard.
    ''' </summary>
    Public ReadOnly Property peridPatient() As Integer
        Get
            Return Patient.pat_perid
        End Get

    End Property

    ''' <summary>
    ''' Both radio handlers change the image only for the button that became checked, so the
    ''' partner's unchecked event does not overwrite it.
    ''' </summary>
    Private Sub radioGeschlechtW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioGeschlechtW.CheckedChanged
        If radioGeschlechtW.Checked Then
            pbGeschlecht.Image = My.Resources.user348
        End If
    End Sub

    Private Sub radioGeschlechtM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioGeschlechtM.CheckedChanged
        If radioGeschlechtM.Checked Then

            pbGeschlecht.Image = My.Resources.dude148

        End If

    End Sub
    ''' <summary>
    ''' Builds a number from the current year plus a four-digit counter. For example, in year 2024
    ''' with highest existing number "20240017", Mid from position 5 gives "0017", which becomes 17
    ''' + 1 = 18, is padded to "0018" and gives "20240018". With no matching numbers the result is
    ''' "20240001".
    ''' </summary>
    Private Function NeuePatientenNummer() As String

        Dim x As New fi
        Dim neuernr As New StringBuilder
        x.acu = DatePart(DateInterval.Year, Now)
        ' The Integer year is converted to text for StartsWith. Max compares strings, which
        ' matches numeric order only while the numbers have equal length.
        Dim nummern = From maxp In db.tblPatienten
                   Where maxp.patNummer.StartsWith(x.acu)
                   Select maxp.patNummer
        If nummern.Count = 0 Then
            NeuePatientenNummer = x.acu & "0001"
        Else
            NeuePatientenNummer = nummern.Max
            Dim a As String = CType(Mid(NeuePatientenNummer, 2 + 3), Integer) + 1
            a = StrDup(4 - Len(a), "0") & a
            NeuePatientenNummer = x.acu & a
        End If

    End Function
    ''' <summary>
    ''' Returns an empty string instead of failing when the person picker is not created.
    ''' </summary>
    Public ReadOnly Property Patientenadresse() As String
        Get
            If UcPersonSmall Is Nothing Then
                Return ""
            End If
            Return UcPersonSmall.PersonAdresse


        End Get
    End Property
    ''' <summary>
    ''' Holds the year as an Integer for NeuePatientenNummer.
    ''' </summary>
    Friend NotInheritable Class fi
        Public acu As Integer
    End Class

    Private Sub uc_Patient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ucTabPerson.SetReadOnly(True)
        UcPersonSmall.BackColor = Color.Wheat
        Ucpersonsmall_momentan.BackColor = Color.Wheat
        Ucpersonsmall_momentan.gbNameSmall.Text = "momentane Adresse falls abweichend"

        With UcRTFTextBox1

            ' Keeps the current font family and only sets the size to 7 points, regular style.
            Dim Neu As New Font(.gbTextBox.Font.FontFamily.Name, 7, FontStyle.Regular)
            .gbTextBox.Font = Neu
            .gbTextBox.Text = "Behandlungsplan"


            .TextBox.ScrollBars = RichTextBoxScrollBars.ForcedVertical
            ' Binds the rich-text Rtf property to patBemDeckBlatt with formatting enabled, so the
            ' box reads and writes the patient field through TblPatientenBindingSource.
            .TextBox.DataBindings.Add(MonoBindings.Formatted(New Binding("Rtf", TblPatientenBindingSource, "patBemDeckBlatt", True)))

        End With

    End Sub

    Public ReadOnly Property PanelText() As String
        Get
            Return "Hier können Sie die Grund- Adressdaten des Patienten pflegen. Das sind Daten die sich mit hoher Wahrscheinlichkeit nicht ändern werden."
        End Get

    End Property

    ''' <summary>
    ''' Needs a non-null Patient. The delete button is shown only for positive ids.
    ''' </summary>
    Private Sub Ucpersonsmall_momentan_person_changed(sender As Object, e As uc_person_small.selected_person) Handles Ucpersonsmall_momentan.person_changed
        Patient.pat_peridMomentan = e.id
        Ucpersonsmall_momentan.ButtonDelete.Visible = e.id > 0
    End Sub

    ''' <summary>
    ''' Checked is the date picker's own checkbox. Unchecking it clears the death place. That raises
    ''' SelectedIndexChanged with -1, which returns at once.
    ''' </summary>
    Private Sub dtpSterbedatum_ValueChanged(sender As Object, e As EventArgs) Handles dtpSterbedatum.ValueChanged
        If dtpSterbedatum.Checked Then

            cbSterbeort.Enabled = True
            gbSterbekommentar.Enabled = True
        Else
            cbSterbeort.SelectedIndex = -1
            cbSterbeort.Enabled = False
            gbSterbekommentar.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Carries out a deletion the user confirmed in cbSterbeort_SelectedIndexChanged. The entity
    ''' field is blanked here, and the flag is reset so this happens once per confirmation.
    ''' </summary>
    Private Sub cbSterbeort_Validated(sender As Object, e As EventArgs) Handles cbSterbeort.Validated

        If IsSterbeTextDeleted Then
            Patient.patSterbekommentar = ""
            IsSterbeTextDeleted = False
        End If

    End Sub

    Private Sub cbSterbeort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbSterbeort.SelectedIndexChanged

        Dim msgRes As MsgBoxResult
        If cbSterbeort.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' stoid is read late-bound from the selected item. Only the home death place allows a
        ' comment.
        If cbSterbeort.Items(cbSterbeort.SelectedIndex).stoid = SystemIDs.ZuHauseSterbeOrt Then
            gbSterbekommentar.Enabled = True
        Else
            ' Asks only when comment text exists. On Yes the text box is cleared and the flag set.
            ' On No or Cancel the text is kept, but the group is disabled either way.
            If TextBoxpatSterbekommentar.TextLength > 0 Then
                msgRes = ahoTools.msg(
                    ahoTools.DialogArt.Nachfrage_Ja_Nein_Abbruch, "Sie haben bereits einen Grund eingegeben, warum die SAPV für das zu Hause sterben wichtig war, möchten jetzt aber den Sterbeort ändern. Soll dieser Text jetzt gelöscht werden?")
                If msgRes = MsgBoxResult.Yes Then
                    TextBoxpatSterbekommentar.Text = ""
                    IsSterbeTextDeleted = True
                End If
            End If
            gbSterbekommentar.Enabled = False
        End If

    End Sub

    Private Function CheckSterbeText() As Boolean

    End Function

    Private Sub ucTabPerson_Load(sender As Object, e As EventArgs) Handles ucTabPerson.Load

    End Sub

    Private Sub BinaryExtendedText1_TextChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub PatErstkontaktDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles PatErstkontaktDateTimePicker.ValueChanged

    End Sub

    Private Sub cbGrundLetzteEinweisung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbGrundLetzteEinweisung.SelectedIndexChanged


    End Sub

    Private Sub bTabPatient_TabIndexChanged(sender As Object, e As EventArgs) Handles bTabPatient.TabIndexChanged

    End Sub

    ''' <summary>
    ''' Selects tabPatient whenever a resize finds no tab page selected.
    ''' </summary>
    Private Sub uc_Patient_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If bTabPatient.SelectedTabPage Is Nothing Then
            bTabPatient.SelectedTabPage = tabPatient
        End If
    End Sub

    Private Sub TblVerlaufPatientBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub tabMediData_TabPageChanged(sender As Object, e As EventArgs) Handles tabMediData.TabPageChanged

    End Sub

    ''' <summary>
    ''' Parameterless delegate types, so handlers of this shape receive neither sender nor event
    ''' arguments.
    ''' </summary>
    Public Delegate Sub AdresseChangedEventHandler()
    Public Delegate Sub PatientSavedEventHandler()
End Class
