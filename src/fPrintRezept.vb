''' <summary>
''' Collects a prescription's text, date and three checkbox flags for the patient in patid, then
''' hands them to fCrystal, which renders and shows the report. The BTM checkbox selects which
''' report type is passed. A previously stored prescription can be picked in fVorhandeneRezepte to
''' prefill the text and the type before printing.
''' </summary>
Public Class fPrintRezept

    Public patid As Int32
    Public preid As Int32

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Dim fRO As New fRezeptOptionen 'Druckoptionen und Co...
        fRO.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim f As New fCrystal
        If chkIsBTM.Checked Then
            f.SetReportRezept(patid, RezeptText.Text, fCrystal.Rezepttyp.BTM, CDate(RezeptDatum.Text), cbAI1.Checked, cbAI2.Checked, cbAI3.Checked)
        Else
            f.SetReportRezept(patid, RezeptText.Text, fCrystal.Rezepttyp.Normal, CDate(RezeptDatum.Text), cbAI1.Checked, cbAI2.Checked, cbAI3.Checked)
        End If
        ' The report dialog opens only if SetReportRezept left Cancel false, but the form is
        ' disposed either way.
        If f.Cancel = False Then f.ShowDialog()       'abbruchoption

        f.Dispose()
        f = Nothing
    End Sub

    Private Sub fPrintRezept_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For Mono, whose DateTimePicker.Text takes only its own short date format: the value itself.
        RezeptDatum.Value = Now
    End Sub

    Private Sub SelectToolstripItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectToolstripItem.Click
        Dim f As New fVorhandeneRezepte
        f.patid = patid
        f.ShowDialog()
        If f.Cancel = False Then
            ' A stored type of 1 ticks the BTM box, and any other value clears it.
            chkIsBTM.Checked = f.RezeptTyp = 1
            RezeptText.Text = f.RezeptText
            ' The date is reset to today rather than taken from the loaded prescription.
            RezeptDatum.Text = CStr(Now.Date)
        End If
        f = Nothing
    End Sub
End Class
