<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fStapeldruck
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pd = New System.Windows.Forms.PrintDialog()
        Me.DatumVon = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblVon = New System.Windows.Forms.Label()
        Me.lblBis = New System.Windows.Forms.Label()
        Me.DatumBis = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpErgebnis = New System.Windows.Forms.GroupBox()
        Me.txtFehlerprotokoll = New System.Windows.Forms.TextBox()
        Me.btnPrintProtokoll = New System.Windows.Forms.Button()
        Me.lblFehler = New System.Windows.Forms.Label()
        Me.grpFortschritt = New System.Windows.Forms.GroupBox()
        Me.lblNow = New System.Windows.Forms.Label()
        Me.pb01 = New System.Windows.Forms.ProgressBar()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.btnSaveProtokoll = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.grpErgebnis.SuspendLayout()
        Me.grpFortschritt.SuspendLayout()
        Me.SuspendLayout()
        '
        'pd
        '
        Me.pd.UseEXDialog = True
        '
        'DatumVon
        '
        Me.DatumVon.Checked = False
        Me.DatumVon.Location = New System.Drawing.Point(52, 19)
        Me.DatumVon.Name = "DatumVon"
        Me.DatumVon.ShowCheckBox = True
        Me.DatumVon.Size = New System.Drawing.Size(294, 20)
        Me.DatumVon.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblBis)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnCancel)
        Me.GroupBox1.Controls.Add(Me.DatumBis)
        Me.GroupBox1.Controls.Add(Me.btnPrint)
        Me.GroupBox1.Controls.Add(Me.lblVon)
        Me.GroupBox1.Controls.Add(Me.DatumVon)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 177)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'lblVon
        '
        Me.lblVon.AutoSize = True
        Me.lblVon.Location = New System.Drawing.Point(7, 25)
        Me.lblVon.Name = "lblVon"
        Me.lblVon.Size = New System.Drawing.Size(28, 13)
        Me.lblVon.TabIndex = 3
        Me.lblVon.Text = "von:"
        '
        'lblBis
        '
        Me.lblBis.AutoSize = True
        Me.lblBis.Location = New System.Drawing.Point(7, 57)
        Me.lblBis.Name = "lblBis"
        Me.lblBis.Size = New System.Drawing.Size(23, 13)
        Me.lblBis.TabIndex = 5
        Me.lblBis.Text = "bis:"
        '
        'DatumBis
        '
        Me.DatumBis.Checked = False
        Me.DatumBis.Location = New System.Drawing.Point(52, 51)
        Me.DatumBis.Name = "DatumBis"
        Me.DatumBis.ShowCheckBox = True
        Me.DatumBis.Size = New System.Drawing.Size(294, 20)
        Me.DatumBis.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(7, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(339, 54)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "*) Wenn Sie die Daten leer lassen, gilt keine Begrenzung. Um ein eingegebenes Dat" & _
            "um zu löschen, schalten Sie bitte die Checkbox aus"
        '
        'btnPrint
        '
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(88, 142)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(82, 23)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Drucken"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(176, 142)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(82, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Abbrechen"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(264, 142)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(82, 23)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Schließen"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpErgebnis
        '
        Me.grpErgebnis.Controls.Add(Me.btnSaveProtokoll)
        Me.grpErgebnis.Controls.Add(Me.lblFehler)
        Me.grpErgebnis.Controls.Add(Me.btnPrintProtokoll)
        Me.grpErgebnis.Controls.Add(Me.txtFehlerprotokoll)
        Me.grpErgebnis.Location = New System.Drawing.Point(434, 13)
        Me.grpErgebnis.Name = "grpErgebnis"
        Me.grpErgebnis.Size = New System.Drawing.Size(442, 303)
        Me.grpErgebnis.TabIndex = 6
        Me.grpErgebnis.TabStop = False
        Me.grpErgebnis.Text = "Ergebnisse"
        '
        'txtFehlerprotokoll
        '
        Me.txtFehlerprotokoll.Location = New System.Drawing.Point(6, 41)
        Me.txtFehlerprotokoll.Multiline = True
        Me.txtFehlerprotokoll.Name = "txtFehlerprotokoll"
        Me.txtFehlerprotokoll.ReadOnly = True
        Me.txtFehlerprotokoll.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFehlerprotokoll.Size = New System.Drawing.Size(430, 216)
        Me.txtFehlerprotokoll.TabIndex = 2
        '
        'btnPrintProtokoll
        '
        Me.btnPrintProtokoll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintProtokoll.Location = New System.Drawing.Point(321, 263)
        Me.btnPrintProtokoll.Name = "btnPrintProtokoll"
        Me.btnPrintProtokoll.Size = New System.Drawing.Size(115, 23)
        Me.btnPrintProtokoll.TabIndex = 6
        Me.btnPrintProtokoll.Text = "Protokoll drucken"
        Me.btnPrintProtokoll.UseVisualStyleBackColor = True
        '
        'lblFehler
        '
        Me.lblFehler.AutoSize = True
        Me.lblFehler.Location = New System.Drawing.Point(3, 25)
        Me.lblFehler.Name = "lblFehler"
        Me.lblFehler.Size = New System.Drawing.Size(51, 13)
        Me.lblFehler.TabIndex = 7
        Me.lblFehler.Text = "Protokoll:"
        '
        'grpFortschritt
        '
        Me.grpFortschritt.Controls.Add(Me.lblNow)
        Me.grpFortschritt.Controls.Add(Me.pb01)
        Me.grpFortschritt.Location = New System.Drawing.Point(24, 221)
        Me.grpFortschritt.Name = "grpFortschritt"
        Me.grpFortschritt.Size = New System.Drawing.Size(364, 95)
        Me.grpFortschritt.TabIndex = 7
        Me.grpFortschritt.TabStop = False
        Me.grpFortschritt.Text = "Fortschritt"
        '
        'lblNow
        '
        Me.lblNow.AutoSize = True
        Me.lblNow.Location = New System.Drawing.Point(7, 51)
        Me.lblNow.Name = "lblNow"
        Me.lblNow.Size = New System.Drawing.Size(0, 13)
        Me.lblNow.TabIndex = 3
        '
        'pb01
        '
        Me.pb01.Location = New System.Drawing.Point(6, 19)
        Me.pb01.Name = "pb01"
        Me.pb01.Size = New System.Drawing.Size(352, 15)
        Me.pb01.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pb01.TabIndex = 2
        '
        'btnSaveProtokoll
        '
        Me.btnSaveProtokoll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveProtokoll.Location = New System.Drawing.Point(200, 263)
        Me.btnSaveProtokoll.Name = "btnSaveProtokoll"
        Me.btnSaveProtokoll.Size = New System.Drawing.Size(115, 23)
        Me.btnSaveProtokoll.TabIndex = 8
        Me.btnSaveProtokoll.Text = "Protokoll speichern"
        Me.btnSaveProtokoll.UseVisualStyleBackColor = True
        '
        'fStapeldruck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 357)
        Me.Controls.Add(Me.grpFortschritt)
        Me.Controls.Add(Me.grpErgebnis)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fStapeldruck"
        Me.Text = "fStapeldruck"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpErgebnis.ResumeLayout(False)
        Me.grpErgebnis.PerformLayout()
        Me.grpFortschritt.ResumeLayout(False)
        Me.grpFortschritt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pd As System.Windows.Forms.PrintDialog
    Friend WithEvents DatumVon As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBis As System.Windows.Forms.Label
    Friend WithEvents DatumBis As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblVon As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpErgebnis As System.Windows.Forms.GroupBox
    Friend WithEvents lblFehler As System.Windows.Forms.Label
    Friend WithEvents btnPrintProtokoll As System.Windows.Forms.Button
    Friend WithEvents txtFehlerprotokoll As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveProtokoll As System.Windows.Forms.Button
    Friend WithEvents grpFortschritt As System.Windows.Forms.GroupBox
    Friend WithEvents lblNow As System.Windows.Forms.Label
    Friend WithEvents pb01 As System.Windows.Forms.ProgressBar
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
