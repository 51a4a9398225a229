<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fchangeKennwort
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fchangeKennwort))
        Me.KennwortAlt = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.lblalt = New System.Windows.Forms.Label()
        Me.lblBestaetigung = New System.Windows.Forms.Label()
        Me.Bestaetigung = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.lblKennwortneu = New System.Windows.Forms.Label()
        Me.KennwortNeu = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.btnAbbruch = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'KennwortAlt
        '
        Me.KennwortAlt.BorderColor = System.Drawing.SystemColors.Highlight
        Me.KennwortAlt.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.KennwortAlt.DotBorderDepth = 4
        Me.KennwortAlt.DotBorderGap = 5
        Me.KennwortAlt.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.[Default]
        Me.KennwortAlt.ExtendedState = True
        Me.KennwortAlt.Location = New System.Drawing.Point(104, 11)
        Me.KennwortAlt.Name = "KennwortAlt"
        Me.KennwortAlt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.KennwortAlt.ShowBorderAlways = True
        Me.KennwortAlt.Size = New System.Drawing.Size(343, 20)
        Me.KennwortAlt.TabIndex = 0
        Me.KennwortAlt.UseEnhancedPasswordChar = False
        '
        'lblalt
        '
        Me.lblalt.AutoSize = True
        Me.lblalt.Location = New System.Drawing.Point(12, 15)
        Me.lblalt.Name = "lblalt"
        Me.lblalt.Size = New System.Drawing.Size(80, 13)
        Me.lblalt.TabIndex = 3
        Me.lblalt.Text = "altes Kennwort:"
        '
        'lblBestaetigung
        '
        Me.lblBestaetigung.AutoSize = True
        Me.lblBestaetigung.Location = New System.Drawing.Point(12, 62)
        Me.lblBestaetigung.Name = "lblBestaetigung"
        Me.lblBestaetigung.Size = New System.Drawing.Size(70, 13)
        Me.lblBestaetigung.TabIndex = 5
        Me.lblBestaetigung.Text = "Wiederholen:"
        '
        'Bestaetigung
        '
        Me.Bestaetigung.BorderColor = System.Drawing.SystemColors.Highlight
        Me.Bestaetigung.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.Bestaetigung.DotBorderDepth = 4
        Me.Bestaetigung.DotBorderGap = 5
        Me.Bestaetigung.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.[Default]
        Me.Bestaetigung.ExtendedState = True
        Me.Bestaetigung.Location = New System.Drawing.Point(104, 55)
        Me.Bestaetigung.Name = "Bestaetigung"
        Me.Bestaetigung.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Bestaetigung.ShowBorderAlways = True
        Me.Bestaetigung.Size = New System.Drawing.Size(343, 20)
        Me.Bestaetigung.TabIndex = 2
        Me.Bestaetigung.UseEnhancedPasswordChar = False
        '
        'lblKennwortneu
        '
        Me.lblKennwortneu.AutoSize = True
        Me.lblKennwortneu.Location = New System.Drawing.Point(12, 39)
        Me.lblKennwortneu.Name = "lblKennwortneu"
        Me.lblKennwortneu.Size = New System.Drawing.Size(87, 13)
        Me.lblKennwortneu.TabIndex = 7
        Me.lblKennwortneu.Text = "neues Kennwort:"
        '
        'KennwortNeu
        '
        Me.KennwortNeu.BorderColor = System.Drawing.SystemColors.Highlight
        Me.KennwortNeu.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.KennwortNeu.DotBorderDepth = 4
        Me.KennwortNeu.DotBorderGap = 5
        Me.KennwortNeu.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.[Default]
        Me.KennwortNeu.ExtendedState = True
        Me.KennwortNeu.Location = New System.Drawing.Point(104, 33)
        Me.KennwortNeu.Name = "KennwortNeu"
        Me.KennwortNeu.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.KennwortNeu.ShowBorderAlways = True
        Me.KennwortNeu.Size = New System.Drawing.Size(343, 20)
        Me.KennwortNeu.TabIndex = 1
        Me.KennwortNeu.UseEnhancedPasswordChar = False
        '
        'btnAbbruch
        '
        Me.btnAbbruch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbbruch.Location = New System.Drawing.Point(288, 81)
        Me.btnAbbruch.Name = "btnAbbruch"
        Me.btnAbbruch.Size = New System.Drawing.Size(75, 23)
        Me.btnAbbruch.TabIndex = 4
        Me.btnAbbruch.Text = "Abbrechen"
        Me.btnAbbruch.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Location = New System.Drawing.Point(369, 81)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'fchangeKennwort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 111)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnAbbruch)
        Me.Controls.Add(Me.lblKennwortneu)
        Me.Controls.Add(Me.KennwortNeu)
        Me.Controls.Add(Me.lblBestaetigung)
        Me.Controls.Add(Me.Bestaetigung)
        Me.Controls.Add(Me.lblalt)
        Me.Controls.Add(Me.KennwortAlt)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fchangeKennwort"
        Me.Text = "palicare.net Kennwort ändern"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KennwortAlt As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblalt As System.Windows.Forms.Label
    Friend WithEvents lblBestaetigung As System.Windows.Forms.Label
    Friend WithEvents Bestaetigung As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblKennwortneu As System.Windows.Forms.Label
    Friend WithEvents KennwortNeu As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
