<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_Suchoptionen
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_Suchoptionen))
        Me.rbProfiSuche = New System.Windows.Forms.RadioButton()
        Me.rbLinksBuendig = New System.Windows.Forms.RadioButton()
        Me.rbFreitext = New System.Windows.Forms.RadioButton()
        Me.cmdSucheOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rbProfiSuche
        '
        Me.rbProfiSuche.AutoSize = True
        Me.rbProfiSuche.Checked = True
        Me.rbProfiSuche.Location = New System.Drawing.Point(14, 14)
        Me.rbProfiSuche.Name = "rbProfiSuche"
        Me.rbProfiSuche.Size = New System.Drawing.Size(624, 69)
        Me.rbProfiSuche.TabIndex = 0
        Me.rbProfiSuche.TabStop = True
        Me.rbProfiSuche.Text = resources.GetString("rbProfiSuche.Text")
        Me.rbProfiSuche.UseVisualStyleBackColor = True
        '
        'rbLinksBuendig
        '
        Me.rbLinksBuendig.Location = New System.Drawing.Point(14, 100)
        Me.rbLinksBuendig.Name = "rbLinksBuendig"
        Me.rbLinksBuendig.Size = New System.Drawing.Size(624, 63)
        Me.rbLinksBuendig.TabIndex = 1
        Me.rbLinksBuendig.Text = resources.GetString("rbLinksBuendig.Text")
        Me.rbLinksBuendig.UseVisualStyleBackColor = True
        '
        'rbFreitext
        '
        Me.rbFreitext.Location = New System.Drawing.Point(14, 176)
        Me.rbFreitext.Name = "rbFreitext"
        Me.rbFreitext.Size = New System.Drawing.Size(624, 93)
        Me.rbFreitext.TabIndex = 2
        Me.rbFreitext.Text = resources.GetString("rbFreitext.Text")
        Me.rbFreitext.UseVisualStyleBackColor = True
        '
        'cmdSucheOk
        '
        Me.cmdSucheOk.Location = New System.Drawing.Point(500, 301)
        Me.cmdSucheOk.Name = "cmdSucheOk"
        Me.cmdSucheOk.Size = New System.Drawing.Size(81, 23)
        Me.cmdSucheOk.TabIndex = 3
        Me.cmdSucheOk.Text = "Übernehmen"
        Me.cmdSucheOk.UseVisualStyleBackColor = True
        '
        'uc_Suchoptionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmdSucheOk)
        Me.Controls.Add(Me.rbFreitext)
        Me.Controls.Add(Me.rbLinksBuendig)
        Me.Controls.Add(Me.rbProfiSuche)
        Me.Name = "uc_Suchoptionen"
        Me.Size = New System.Drawing.Size(698, 408)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbProfiSuche As System.Windows.Forms.RadioButton
    Friend WithEvents rbLinksBuendig As System.Windows.Forms.RadioButton
    Friend WithEvents rbFreitext As System.Windows.Forms.RadioButton
    Friend WithEvents cmdSucheOk As System.Windows.Forms.Button

End Class
