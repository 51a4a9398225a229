<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fassessment
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fassessment))
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.UcgkvAssessment = New dradedor.uc_gkvAssessment()
        Me.pfAssessment = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Image = Global.dradedor.My.Resources.Resources.Printer
        Me.btnPrint.Location = New System.Drawing.Point(845, 26)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(51, 44)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'txtDatum
        '
        Me.txtDatum.BackColor = System.Drawing.SystemColors.Control
        Me.txtDatum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDatum.ForeColor = System.Drawing.SystemColors.Control
        Me.txtDatum.Location = New System.Drawing.Point(853, 76)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Size = New System.Drawing.Size(43, 13)
        Me.txtDatum.TabIndex = 0
        '
        'UcgkvAssessment
        '
        Me.UcgkvAssessment.ID = 0
        Me.UcgkvAssessment.Location = New System.Drawing.Point(1, 1)
        Me.UcgkvAssessment.Name = "UcgkvAssessment"
        Me.UcgkvAssessment.patid = 0
        Me.UcgkvAssessment.ShowAuswahl = False
        Me.UcgkvAssessment.Size = New System.Drawing.Size(876, 543)
        Me.UcgkvAssessment.TabIndex = 0
        Me.UcgkvAssessment.voiid = 0
        Me.UcgkvAssessment.vozid = 0
        '
        'pfAssessment
        '
        Me.pfAssessment.DocumentName = "document"
        Me.pfAssessment.Form = Me
        Me.pfAssessment.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.pfAssessment.PrinterSettings = CType(resources.GetObject("pfAssessment.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.pfAssessment.PrintFileName = Nothing
        '
        'fassessment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1099, 611)
        Me.Controls.Add(Me.txtDatum)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UcgkvAssessment)
        Me.Name = "fassessment"
        Me.Text = "fassessment"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UcgkvAssessment As dradedor.uc_gkvAssessment
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents txtDatum As System.Windows.Forms.TextBox
    Friend WithEvents pfAssessment As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
