<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_beziehungen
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
        Me.TvRel = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'TvRel
        '
        Me.TvRel.BackColor = System.Drawing.SystemColors.Control
        Me.TvRel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TvRel.Location = New System.Drawing.Point(19, 3)
        Me.TvRel.Name = "TvRel"
        Me.TvRel.Size = New System.Drawing.Size(526, 483)
        Me.TvRel.TabIndex = 0
        '
        'uc_beziehungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TvRel)
        Me.Name = "uc_beziehungen"
        Me.Size = New System.Drawing.Size(678, 489)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TvRel As System.Windows.Forms.TreeView

End Class
