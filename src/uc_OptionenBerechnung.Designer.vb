<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_OptionenBerechnung
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Uc_Hautoberflaeche1 = New dradedor.Uc_Hautoberflaeche
        Me.SuspendLayout()
        '
        'Uc_Hautoberflaeche1
        '
        Me.Uc_Hautoberflaeche1.Location = New System.Drawing.Point(3, 3)
        Me.Uc_Hautoberflaeche1.Name = "Uc_Hautoberflaeche1"
        Me.Uc_Hautoberflaeche1.Size = New System.Drawing.Size(426, 243)
        Me.Uc_Hautoberflaeche1.TabIndex = 0
        '
        'Uc_OptionenBerechnung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Uc_Hautoberflaeche1)
        Me.Name = "Uc_OptionenBerechnung"
        Me.Size = New System.Drawing.Size(782, 667)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Uc_Hautoberflaeche1 As dradedor.Uc_Hautoberflaeche
End Class
