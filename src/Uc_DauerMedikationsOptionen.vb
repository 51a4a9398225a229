''' <summary>
''' Lets the user choose between a patient's own intake schedule and the standard schedule, and
''' stores that choice as a code in My.Settings.Zeitplan. Assigning patid loads the patient row and
''' fills the controls through SetSettings. The radio buttons enable or disable the patient-schedule
''' controls. cmdok checks the semicolon-separated hours, saves them to the patient through the same
''' data context, then writes and saves the setting code.
''' </summary>
Public Class Uc_DauerMedikationsOptionen

    Private _patient As tblPatienten
    ''' <summary>
    ''' The patient is loaded from this context, so its SubmitChanges in cmdok_Click writes the
    ''' edited schedule back.
    ''' </summary>
    Private db As New PersonenDataContext
    Private _patid As Integer
    Public Property patid() As Integer
        Get
            Return (_patid)
        End Get
        Set(ByVal value As Integer)

            _patid = value
            ' A patid of zero or less loads nothing, so the previous _patient and the control
            ' values stay as they were.
            If _patid > 0 Then
                ' When no row matches, _patient becomes Nothing, SetSettings shows an empty box,
                ' and cmdok_Click skips saving the schedule.
                _patient = (From p In db.tblPatienten Where p.patid = _patid).FirstOrDefault
                SetSettings()
            End If
        End Set
    End Property


    Private _ZeitplanSetting As Integer = My.Settings.Zeitplan

    Private Sub rbPatienten_CheckedChanged(sender As Object, e As EventArgs) Handles rbPatienten.CheckedChanged
        setState()
    End Sub
    ''' <summary>
    ''' Both radio handlers call this so the three patient-schedule controls are enabled exactly
    ''' while rbPatienten is checked.
    ''' </summary>
    Private Sub setState()
        patientenZeitplanTextBox.Enabled = rbPatienten.Checked
        lblZeitplanAktuell.Enabled = rbPatienten.Checked
        ckAnpassen.Enabled = rbPatienten.Checked
    End Sub
    Private Sub rbStandard_CheckedChanged(sender As Object, e As EventArgs) Handles rbStandard.CheckedChanged
        setState()
    End Sub
    Private Sub cmdok_Click(sender As Object, e As EventArgs) Handles cmdok.Click
        Dim bOK As Boolean = True
        If rbPatienten.Checked Then
            Dim arrTmp() As String
            ' For example, "8;12;20" gives three items that all pass, while "8;;20" gives an empty
            ' middle item that fails.
            arrTmp = patientenZeitplanTextBox.Text.Split(";"c)
            For Each item In arrTmp
                Try
                    ' Only whole numbers are accepted; decimal text and empty items, such as from
                    ' an empty box or a trailing semicolon, are
                    ' rejected here. A message appears for each bad item.
                    Dim n As Integer
                    If Not (Integer.TryParse(item, n) AndAlso n > 0 AndAlso n < 25) Then 'Zahlenwert muss, >0 und < 25 sein
                        bOK = False
                        ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Zeichenfolge ungültig, nur Ganzzahlen zwischen 1 und 24 sind erlaubt)")
                    End If
                Catch ex As Exception
                    bOK = False
                    ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Zeichenfolge ungültig, nur Ganzzahlen zwischen 1 und 24 sind erlaubt)")
                End Try

            Next

            If bOK Then
                If _patient IsNot Nothing Then
                    _patient.patEinnahmeZeiten = patientenZeitplanTextBox.Text
                    db.SubmitChanges()
                End If
            Else
                patientenZeitplanTextBox.Focus()
            End If
            ' The setting code is written here whether or not the hours passed the check: 0 means
            ' patient schedule with ckAnpassen checked, 1 means without it.
            If ckAnpassen.Checked Then
                My.Settings.Zeitplan = 0
            Else
                My.Settings.Zeitplan = 1
            End If
        Else
            My.Settings.Zeitplan = 2 'immer Standardzeitplan
        End If
        My.Settings.Save()
    End Sub
    Private Sub SetSettings()
        ' The nested If covers both a missing patient and a patient whose patEinnahmeZeiten is
        ' null.
        patientenZeitplanTextBox.Text = If(_patient IsNot Nothing, If(_patient.patEinnahmeZeiten, ""), "")
        ' Any stored value other than 0, 1 or 2 leaves the radio buttons and checkbox unchanged.
        Select Case My.Settings.Zeitplan
            Case 0
                rbPatienten.Checked = True
                ckAnpassen.Checked = True
            Case 1
                rbPatienten.Checked = True
                ckAnpassen.Checked = False
            Case 2
                rbStandard.Checked = True
                ckAnpassen.Checked = False
        End Select
    End Sub
End Class
