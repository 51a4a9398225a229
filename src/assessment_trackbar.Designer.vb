<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class assessment_trackbar
    Inherits System.Windows.Forms.TrackBar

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
        Me.lblWert = New System.Windows.Forms.Label
        Me.lblNumber = New System.Windows.Forms.Label
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblWert
        '
        Me.lblWert.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblWert.Location = New System.Drawing.Point(0, 0)
        Me.lblWert.Name = "lblWert"
        Me.lblWert.Size = New System.Drawing.Size(120, 23)
        Me.lblWert.TabIndex = 0
        Me.lblWert.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblNumber
        '
        Me.lblNumber.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblNumber.Location = New System.Drawing.Point(0, 0)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(120, 23)
        Me.lblNumber.TabIndex = 0
        Me.lblNumber.Text = "ssssss"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'assessment_trackbar
        '
        Me.Controls.Add(Me.lblWert)
        Me.Controls.Add(Me.lblNumber)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblWert As System.Windows.Forms.Label
    Friend WithEvents lblNumber As System.Windows.Forms.Label

End Class
