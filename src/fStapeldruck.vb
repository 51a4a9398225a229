''' <summary>
''' Batch-prints one evaluation report for each finished prescription cycle, and the user can narrow
''' the cycles by start date. The print button runs the query, shows the print dialog, and then
''' feeds each matching cycle through the shared fCrystal instance fc. On each pass it advances the
''' progress bar and checks the cancel flag. Errors that fc collects in StapelfehlerText are copied
''' into ProtokollText, which the save and print-protocol buttons read; both buttons only show a
''' message when it is empty.
''' </summary>
Public Class fStapeldruck

    Private ps As New System.Drawing.Printing.PrinterSettings
    Private fc As New fCrystal
    Public Stapelart As StapelArten
    Private ProtokollText As String = ""
    ''' <summary>
    ''' Set by the cancel button and checked once per case in the print loop; it is reset to False
    ''' at the start of each batch.
    ''' </summary>
    Private blxCancel As Boolean = False

    Private Sub fStapeldruck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stapelart must be assigned before the form loads, because only Einzelfallevaluation sets
        ' the title and caption.
        Select Case Stapelart
            Case StapelArten.Einzelfallevaluation
                Settitle()
        End Select
    End Sub

    Private Sub GetPatientenForEvaluation()

        Dim PageIndexFrom, PageIndexTo As Integer
        PageIndexFrom = 1
        PageIndexTo = 1
        ProtokollText = ""
        blxCancel = False

        Dim PersonenDB As New PersonenDataContext
        ' Keeps only cycles that have an end date and at least one linked Verordnung.
        Dim patStapel = (
            From voz In PersonenDB.tblVerordnungsZyklen
            Group Join voi In PersonenDB.tblVerordnungen On voz.vozID Equals voi.voi_vozid
                Into Group
            Where voz.vozDatumEnde IsNot Nothing
            Select voz).Where(Function(x) x.tblVerordnungen.Count > 0)

        ' Both bounds compare only the date part and are inclusive; an unchecked picker adds no
        ' bound.
        If DatumVon.Checked Then
            patStapel = patStapel.Where(Function(d) d.vozDatumBeginn.Date >= DatumVon.Value.Date)
        End If
        If DatumBis.Checked Then
            patStapel = patStapel.Where(Function(d) d.vozDatumBeginn.Date <= DatumBis.Value.Date)
        End If

        ' The query is deferred, so each Count call and the For Each run it again against the
        ' database.
        If patStapel.Count > 0 Then

            PageIndexTo = patStapel.Count
            ' The dialog's page bounds run from 1 to the number of cases; cancelling the dialog
            ' ends the batch before anything is printed.
            pd.PrinterSettings.MaximumPage = PageIndexTo
            pd.PrinterSettings.MinimumPage = PageIndexFrom
            If pd.ShowDialog() <> DialogResult.OK Then Exit Sub

            pb01.Maximum = PageIndexTo
            pb01.Minimum = 0
            pb01.Value = 0
            fc.StapelfehlerText = ""
            For Each a As tblVerordnungsZyklen In patStapel
                ' DoEvents lets a cancel click be handled between cases, so the displayed count
                ' includes the case at which the cancel is noticed.
                Application.DoEvents()
                pb01.Value += 1
                lblNow.Text = "Fall " & pb01.Value.ToString & " von " & PageIndexTo.ToString
                If blxCancel = True Then Exit For
                With fc
                    .IsStapel = True
                    .SetReportEinzelfallEvaluaion(a.vozID)
                    ' When fc reports Cancel for this cycle, the cycle is skipped without
                    ' printing.
                    If .Cancel = False Then
                        .ReportEFV.PrintOptions.PrinterName = pd.PrinterSettings.PrinterName
                        ' Copies comes from the print dialog, and page bounds 0, 0 print every
                        ' page.
                        .ReportEFV.PrintToPrinter(pd.PrinterSettings.Copies, False, 0, 0)
                    End If
                End With
            Next

            If fc.StapelfehlerText.Length > 0 Then
                txtFehlerprotokoll.Visible = True
                txtFehlerprotokoll.Text = fc.StapelfehlerText
                ProtokollText = fc.StapelfehlerText
            Else
                txtFehlerprotokoll.Text = "keine Fehler beim drucken."
            End If

        Else
            msg(DialogArt.Benutzerinformation, "Leider keine passenden Daten gefunden.")
        End If
    End Sub

    Private Sub GetPrinter()
        pd.ShowDialog()
        ps = pd.PrinterSettings
    End Sub

    Private Sub Settitle()
        Select Case Stapelart
            Case StapelArten.Einzelfallevaluation
                Me.Text = "Stapeldruck Einzelevaluation"
                Me.GroupBox1.Text = "hier können Sie das Aufnahmedatum eingrenzen"
        End Select
    End Sub

    Public Enum StapelArten
        Einzelfallevaluation = 1
    End Enum


    Public ReadOnly Property Cancel()
        Get
            Return blxCancel
        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        blxCancel = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        GetPatientenForEvaluation()
    End Sub

    Private Sub btnSaveProtokoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveProtokoll.Click
        If ProtokollText.Length = 0 Then
            msg(DialogArt.Benutzerinformation, "Es sind keine Fehler aufgetreten.")
        Else
            With SaveFileDialog1
                .CheckFileExists = False
                .CheckPathExists = False
                .CreatePrompt = False
                ' Colons from the timestamp are replaced because Windows file names cannot contain
                ' them.
                .FileName = "Protokolldruck " & Me.Text & " " & Now.ToString.Replace(":", "-")
                .DefaultExt = ".txt"
                If .ShowDialog() = DialogResult.OK Then
                    ' FileMode.Create overwrites an existing file with the same name.
                    Dim aStream As New System.IO.FileStream(.FileName, IO.FileMode.Create)
                    Dim aWriter As New System.IO.StreamWriter(aStream)
                    aWriter.Write(ProtokollText)
                    aWriter.Close()
                End If
            End With
        End If
    End Sub

    Private Sub btnPrintProtokoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintProtokoll.Click
        ' A separate fCrystal instance shows the protocol modally and is disposed once it closes.
        Dim f As New fCrystal
        If ProtokollText.Length = 0 Then
            msg(DialogArt.Benutzerinformation, "Es sind doch gar keine Fehler aufgetreten.")
        Else
            f.SetReportProtokoll("Protokoll " & Me.Text, ProtokollText)
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub
End Class
