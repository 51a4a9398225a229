<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fEvents
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEvents))
        Me.Uc_Events = New ucEventManagement.ucEvents()
        Me.SuspendLayout()
        '
        'Uc_Events
        '
        Me.Uc_Events.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_Events.Location = New System.Drawing.Point(0, 0)
        Me.Uc_Events.Name = "Uc_Events"
        Me.Uc_Events.Size = New System.Drawing.Size(1161, 549)
        Me.Uc_Events.TabIndex = 0
        '
        'fEvents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1161, 549)
        Me.Controls.Add(Me.Uc_Events)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fEvents"
        Me.Text = "Veranstaltungen"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Uc_Events As ucEventManagement.ucEvents
End Class
