' Shows a patient's progress records (date, weight, height, temperature and other readings) in a
' grid and edit boxes that share one binding source. Setting VerlaufPatientListe binds the list
' and sets the inputs' enabled state from whether the list has entries. Adding builds a
' zero-filled record dated now and puts it in both the binding source and the list. Deleting marks
' the current record in db and removes it from the grid. _Verlaufpatient follows the current
' record, and db must be assigned before any delete.
Imports System.Data.Linq

Partial Public Class Uc_Medidata
    ''' <summary>
    ''' Assigning a list clears the current record, so VerlaufPatient is Nothing until the position
    ''' changes. Assigning Nothing stores it but leaves the binding and enabled state as they were.
    ''' </summary>
    Public Property VerlaufPatientListe() As EntitySet(Of tblVerlaufPatient)

        Get
            Return _VerlaufPatientListe
        End Get
        Set(ByVal value As EntitySet(Of tblVerlaufPatient))
            _VerlaufPatientListe = value
            If Not _VerlaufPatientListe Is Nothing Then
                _Verlaufpatient = Nothing
                TblVerlaufPatientBindingSource.DataSource = _VerlaufPatientListe
                ' An empty list disables the inputs, so nothing can be edited until Add is
                ' clicked.
                Enable(_VerlaufPatientListe.Count > 0)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Switches the date picker, the measurement boxes and the grid together. The navigator buttons
    ''' are left as they are.
    ''' </summary>
    Public Sub Enable(ByVal value As Boolean)
        VpaDatumDateTimePicker.Enabled = value
        VpaGewichtTextBox.Enabled = value
        VpaGroesseTextBox.Enabled = value
        VpaDatumDateTimePicker.Enabled = value
        VpaEinfuhrTextBox.Enabled = value
        VpaGewichtTextBox.Enabled = value
        VpaHautOberFlaecheTextBox.Enabled = value
        VpaHerzFrequenzTextBox.Enabled = value
        VpaO2BedarfTextBox.Enabled = value
        VpaO2SaettigungTextBox.Enabled = value
        VpaTemperaturTextBox.Enabled = value
        TblVerlaufPatientDataGridView.Enabled = value
    End Sub
    Public db As PersonenDataContext

    Private _VerlaufPatientListe As EntitySet(Of tblVerlaufPatient)
    ''' <summary>
    ''' The record last selected or added. Delete falls back to the binding source's current item
    ''' while this is Nothing.
    ''' </summary>
    Private _Verlaufpatient As tblVerlaufPatient
    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Public ReadOnly Property VerlaufPatient() As tblVerlaufPatient
        Get
            Return _Verlaufpatient
        End Get
    End Property
    ''' <summary>
    ''' Picks the newest record by vpaDatum, not by grid position. It returns Nothing when no list
    ''' is set or the list is empty.
    ''' </summary>
    Public ReadOnly Property LastVerlaufPatient() As tblVerlaufPatient
        Get
            Dim Uc As tblVerlaufPatient = Nothing
            If Not _VerlaufPatientListe Is Nothing Then
                Uc = (From x In _VerlaufPatientListe Order By x.vpaDatum Descending).FirstOrDefault
            End If
            Return Uc
        End Get
    End Property
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Enable(True)
        _Verlaufpatient = New tblVerlaufPatient
        With _Verlaufpatient
            .vpaDatum = Now
            .vpaGewicht = 0
            .vpaGroesse = 0
            .vpaKopfUmfangO2O = 0
            .vpaKopfUmfangZirkulaer = 0
            .vpaBauchUmfang = 0
            .vpaHerzFrequenz = 0
            .vpaHerzFrequenz = 0
            .vpaAtemFrequenz = 0
            .vpaO2Bedarf = 0
            .vpaO2Saettigung = 0
            .vpaEinfuhr = 0
            .vpaAusfuhr = 0
            .vpaTemperatur = 0
        End With
        ' MoveLast makes the new record current and raises PositionChanged, which sets
        ' _Verlaufpatient to the same object again.
        TblVerlaufPatientBindingSource.Add(_Verlaufpatient)
        TblVerlaufPatientBindingSource.MoveLast()
        _VerlaufPatientListe.Add(_Verlaufpatient)
        ' Only one record can be added. No code in this class enables the button again.
        BindingNavigatorAddNewItem.Enabled = False
    End Sub

    Private Sub TblVerlaufPatientBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblVerlaufPatientBindingSource.PositionChanged
        If Not TblVerlaufPatientBindingSource Is Nothing Then
            If TblVerlaufPatientBindingSource.Current IsNot Nothing Then
                ' Keeps _Verlaufpatient in step with the grid selection. A position with no
                ' current item leaves the last value in place.
                _Verlaufpatient = CType(TblVerlaufPatientBindingSource.Current, tblVerlaufPatient)
            End If
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Nothing happens unless the user answers Yes. DeleteOnSubmit only marks the record, and
        ' it stays in the database until SubmitChanges runs on db.
        If ahoTools.msg(ahoTools.DialogArt.Loeschanfrage, "") = vbYes Then
            If _Verlaufpatient Is Nothing Then
                _Verlaufpatient = (CType(Me.TblVerlaufPatientBindingSource.Current, tblVerlaufPatient))
            End If
            Try
                db.tblVerlaufPatient.DeleteOnSubmit(_Verlaufpatient)
                TblVerlaufPatientBindingSource.RemoveCurrent()
            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Größenverlauf konnte nicht gelöscht werden " & vbNewLine & "Grund: " & ex.Message & " (PersonenDtaContext initiialisiert??)")
            End Try
        End If
    End Sub
    Private Sub VpaGewichtTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VpaGewichtTextBox.Validating
        ' Mono validates a box whose check failed again on every later focus change and on closing,
        ' though the user is not leaving it; as on .NET, only the box being left is checked.
        If Not VpaGewichtTextBox.Focused Then Exit Sub
        ' Empty text is not numeric, so a blank box also cancels leaving and keeps the focus here.
        If Not IsNumeric(VpaGewichtTextBox.Text) Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Sie müssen einen numerischen Wert eingeben")
            e.Cancel = True
            VpaGewichtTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Height follows the same numeric rule as weight. No other input box is checked.
    ''' </summary>
    Private Sub VpaGroesseTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VpaGroesseTextBox.Validating
        If Not VpaGroesseTextBox.Focused Then Exit Sub ' Mono: see above.
        If Not IsNumeric(VpaGroesseTextBox.Text) Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Sie müssen einen numerischen Wert eingeben")
            e.Cancel = True
            VpaGroesseTextBox.Focus()
        End If
    End Sub
End Class
