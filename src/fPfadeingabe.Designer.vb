<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPfadeingabe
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
        Me.PathTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.lblDescription = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pbOpen = New System.Windows.Forms.PictureBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.pbOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PathTextBox
        '
        Me.PathTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.PathTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.PathTextBox.DotBorderDepth = 4
        Me.PathTextBox.DotBorderGap = 5
        Me.PathTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.None
        Me.PathTextBox.ExtendedState = True
        Me.PathTextBox.Location = New System.Drawing.Point(22, 97)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.ShowBorderAlways = True
        Me.PathTextBox.Size = New System.Drawing.Size(616, 20)
        Me.PathTextBox.TabIndex = 0
        Me.PathTextBox.UseEnhancedPasswordChar = False
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(22, 13)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(647, 52)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "Label1"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(580, 123)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(89, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(485, 123)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(89, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Abbrechen"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pbOpen
        '
        Me.pbOpen.Image = My.Resources.Resources.folder
        Me.pbOpen.Location = New System.Drawing.Point(644, 97)
        Me.pbOpen.Name = "pbOpen"
        Me.pbOpen.Size = New System.Drawing.Size(23, 20)
        Me.pbOpen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOpen.TabIndex = 4
        Me.pbOpen.TabStop = False
        '
        'fPfadeingabe
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(708, 177)
        Me.ControlBox = False
        Me.Controls.Add(Me.pbOpen)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.PathTextBox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "fPfadeingabe"
        Me.ShowIcon = False
        Me.Text = "Pfadeingabe"
        CType(Me.pbOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PathTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pbOpen As System.Windows.Forms.PictureBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
