<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flsnw
    Inherits dradedor.fDatum

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkAlleVerordnungen = New System.Windows.Forms.CheckBox
        Me.chkFachdienste = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'chkAlleVerordnungen
        '
        Me.chkAlleVerordnungen.AutoSize = True
        Me.chkAlleVerordnungen.Location = New System.Drawing.Point(27, 149)
        Me.chkAlleVerordnungen.Name = "chkAlleVerordnungen"
        Me.chkAlleVerordnungen.Size = New System.Drawing.Size(159, 17)
        Me.chkAlleVerordnungen.TabIndex = 4
        Me.chkAlleVerordnungen.Text = "Alle Verordnungen anzeigen"
        Me.chkAlleVerordnungen.UseVisualStyleBackColor = True
        '
        'chkFachdienste
        '
        Me.chkFachdienste.AutoSize = True
        Me.chkFachdienste.Location = New System.Drawing.Point(27, 172)
        Me.chkFachdienste.Name = "chkFachdienste"
        Me.chkFachdienste.Size = New System.Drawing.Size(150, 17)
        Me.chkFachdienste.TabIndex = 5
        Me.chkFachdienste.Text = "Alle Fachdienste anzeigen"
        Me.chkFachdienste.UseVisualStyleBackColor = True
        '
        'flsnw
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(304, 205)
        Me.Controls.Add(Me.chkFachdienste)
        Me.Controls.Add(Me.chkAlleVerordnungen)
        Me.Datum = New Date(2011, 5, 6, 8, 49, 23, 968)
        Me.Name = "flsnw"
        Me.Controls.SetChildIndex(Me.chkAlleVerordnungen, 0)
        Me.Controls.SetChildIndex(Me.chkFachdienste, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkAlleVerordnungen As System.Windows.Forms.CheckBox
    Friend WithEvents chkFachdienste As System.Windows.Forms.CheckBox

End Class
