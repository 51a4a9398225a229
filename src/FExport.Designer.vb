<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FExport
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstPatienten = New System.Windows.Forms.ListBox
        Me.cbAlle = New System.Windows.Forms.CheckBox
        Me.cmdExport = New System.Windows.Forms.Button
        Me.SFDExport = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        'lstPatienten
        Me.lstPatienten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstPatienten.Location = New System.Drawing.Point(12, 12)
        Me.lstPatienten.Name = "lstPatienten"
        Me.lstPatienten.Size = New System.Drawing.Size(360, 290)
        Me.lstPatienten.TabIndex = 0
        'cbAlle
        Me.cbAlle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbAlle.AutoSize = True
        Me.cbAlle.Location = New System.Drawing.Point(12, 316)
        Me.cbAlle.Name = "cbAlle"
        Me.cbAlle.TabIndex = 1
        Me.cbAlle.Text = "Alle Patienten"
        'cmdExport
        Me.cmdExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExport.Location = New System.Drawing.Point(272, 312)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(100, 23)
        Me.cmdExport.TabIndex = 2
        Me.cmdExport.Text = "Exportieren ..."
        'SFDExport
        Me.SFDExport.Title = "Ausgabe speichern unter"
        'FExport
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 347)
        Me.Controls.Add(Me.lstPatienten)
        Me.Controls.Add(Me.cbAlle)
        Me.Controls.Add(Me.cmdExport)
        Me.Name = "FExport"
        Me.Text = "Datenexport"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstPatienten As System.Windows.Forms.ListBox
    Friend WithEvents cbAlle As System.Windows.Forms.CheckBox
    Friend WithEvents cmdExport As System.Windows.Forms.Button
    Friend WithEvents SFDExport As System.Windows.Forms.SaveFileDialog
End Class
