<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fOptionen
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
        Me.TabControlOptionen = New System.Windows.Forms.TabControl
        Me.TabPageSuche = New System.Windows.Forms.TabPage
        Me.Uc_Suchoptionen1 = New dradedor.uc_Suchoptionen
        Me.TabPageBerechnung = New System.Windows.Forms.TabPage
        Me.Uc_OptionenBerechnung1 = New dradedor.Uc_OptionenBerechnung
        Me.TabControlOptionen.SuspendLayout()
        Me.TabPageSuche.SuspendLayout()
        Me.TabPageBerechnung.SuspendLayout()
        Me.SuspendLayout()
        'TabControlOptionen
        Me.TabControlOptionen.Controls.Add(Me.TabPageSuche)
        Me.TabControlOptionen.Controls.Add(Me.TabPageBerechnung)
        Me.TabControlOptionen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlOptionen.Name = "TabControlOptionen"
        Me.TabControlOptionen.SelectedIndex = 0
        Me.TabControlOptionen.TabIndex = 0
        'TabPageSuche
        Me.TabPageSuche.Controls.Add(Me.Uc_Suchoptionen1)
        Me.TabPageSuche.Name = "TabPageSuche"
        Me.TabPageSuche.Text = "Suche"
        Me.TabPageSuche.UseVisualStyleBackColor = True
        'Uc_Suchoptionen1
        Me.Uc_Suchoptionen1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_Suchoptionen1.Name = "Uc_Suchoptionen1"
        Me.Uc_Suchoptionen1.TabIndex = 0
        'TabPageBerechnung
        Me.TabPageBerechnung.Controls.Add(Me.Uc_OptionenBerechnung1)
        Me.TabPageBerechnung.Name = "TabPageBerechnung"
        Me.TabPageBerechnung.Text = "Körperoberfläche"
        Me.TabPageBerechnung.UseVisualStyleBackColor = True
        'Uc_OptionenBerechnung1
        Me.Uc_OptionenBerechnung1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_OptionenBerechnung1.Name = "Uc_OptionenBerechnung1"
        Me.Uc_OptionenBerechnung1.TabIndex = 0
        'fOptionen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 460)
        Me.Controls.Add(Me.TabControlOptionen)
        Me.Name = "fOptionen"
        Me.Text = "Einstellungen"
        Me.TabControlOptionen.ResumeLayout(False)
        Me.TabPageSuche.ResumeLayout(False)
        Me.TabPageBerechnung.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControlOptionen As System.Windows.Forms.TabControl
    Friend WithEvents TabPageSuche As System.Windows.Forms.TabPage
    Friend WithEvents Uc_Suchoptionen1 As dradedor.uc_Suchoptionen
    Friend WithEvents TabPageBerechnung As System.Windows.Forms.TabPage
    Friend WithEvents Uc_OptionenBerechnung1 As dradedor.Uc_OptionenBerechnung
End Class
