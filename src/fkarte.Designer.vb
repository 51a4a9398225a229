<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fKarte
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fKarte))
        Me.wbKarte = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'wbKarte
        '
        Me.wbKarte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbKarte.Location = New System.Drawing.Point(0, 0)
        Me.wbKarte.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbKarte.Name = "wbKarte"
        Me.wbKarte.ScriptErrorsSuppressed = True
        Me.wbKarte.Size = New System.Drawing.Size(1003, 588)
        Me.wbKarte.TabIndex = 0
        '
        'fKarte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 588)
        Me.Controls.Add(Me.wbKarte)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fKarte"
        Me.Text = "dradedor Karten- Satellitenansicht der Adresse"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbKarte As System.Windows.Forms.WebBrowser
End Class
