<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_person_small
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
        Me.gbNameSmall = New System.Windows.Forms.GroupBox()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.EmailLink = New System.Windows.Forms.LinkLabel()
        Me.btnKarte = New System.Windows.Forms.Button()
        Me.TextBoxTelefon = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.TextBoxStrasse = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.TextBoxOrt = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.TextBoxPLZ = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.btnAdresse = New System.Windows.Forms.Button()
        Me.TextBoxName1 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.gbNameSmall.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbNameSmall
        '
        Me.gbNameSmall.BackColor = System.Drawing.SystemColors.Control
        Me.gbNameSmall.Controls.Add(Me.ButtonDelete)
        Me.gbNameSmall.Controls.Add(Me.EmailLink)
        Me.gbNameSmall.Controls.Add(Me.btnKarte)
        Me.gbNameSmall.Controls.Add(Me.TextBoxTelefon)
        Me.gbNameSmall.Controls.Add(Me.TextBoxStrasse)
        Me.gbNameSmall.Controls.Add(Me.TextBoxOrt)
        Me.gbNameSmall.Controls.Add(Me.TextBoxPLZ)
        Me.gbNameSmall.Controls.Add(Me.btnAdresse)
        Me.gbNameSmall.Controls.Add(Me.TextBoxName1)
        Me.gbNameSmall.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbNameSmall.Location = New System.Drawing.Point(3, 3)
        Me.gbNameSmall.Name = "gbNameSmall"
        Me.gbNameSmall.Size = New System.Drawing.Size(444, 157)
        Me.gbNameSmall.TabIndex = 0
        Me.gbNameSmall.TabStop = False
        Me.gbNameSmall.Text = "Adresse"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDelete.Image = My.Resources.Resources.delete2
        Me.ButtonDelete.Location = New System.Drawing.Point(386, 113)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(52, 39)
        Me.ButtonDelete.TabIndex = 9
        Me.ButtonDelete.UseVisualStyleBackColor = True
        Me.ButtonDelete.Visible = False
        '
        'EmailLink
        '
        Me.EmailLink.AutoSize = True
        Me.EmailLink.LinkColor = System.Drawing.Color.Gray
        Me.EmailLink.Location = New System.Drawing.Point(6, 132)
        Me.EmailLink.Name = "EmailLink"
        Me.EmailLink.Size = New System.Drawing.Size(0, 13)
        Me.EmailLink.TabIndex = 8
        '
        'btnKarte
        '
        Me.btnKarte.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnKarte.Image = My.Resources.Resources.car_compact_orange
        Me.btnKarte.Location = New System.Drawing.Point(386, 63)
        Me.btnKarte.Name = "btnKarte"
        Me.btnKarte.Size = New System.Drawing.Size(52, 41)
        Me.btnKarte.TabIndex = 7
        Me.btnKarte.UseVisualStyleBackColor = True
        '
        'TextBoxTelefon
        '
        Me.TextBoxTelefon.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxTelefon.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBoxTelefon.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Transparent
        Me.TextBoxTelefon.DotBorderDepth = 4
        Me.TextBoxTelefon.DotBorderGap = 5
        Me.TextBoxTelefon.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Automatic
        Me.TextBoxTelefon.ExtendedState = True
        Me.TextBoxTelefon.Location = New System.Drawing.Point(6, 109)
        Me.TextBoxTelefon.Name = "TextBoxTelefon"
        Me.TextBoxTelefon.ReadOnly = True
        Me.TextBoxTelefon.ShowBorderAlways = False
        Me.TextBoxTelefon.Size = New System.Drawing.Size(374, 20)
        Me.TextBoxTelefon.TabIndex = 5
        Me.TextBoxTelefon.TabStop = False
        Me.TextBoxTelefon.UseEnhancedPasswordChar = False
        '
        'TextBoxStrasse
        '
        Me.TextBoxStrasse.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxStrasse.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBoxStrasse.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Transparent
        Me.TextBoxStrasse.DotBorderDepth = 4
        Me.TextBoxStrasse.DotBorderGap = 5
        Me.TextBoxStrasse.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Automatic
        Me.TextBoxStrasse.ExtendedState = True
        Me.TextBoxStrasse.Location = New System.Drawing.Point(6, 66)
        Me.TextBoxStrasse.Name = "TextBoxStrasse"
        Me.TextBoxStrasse.ReadOnly = True
        Me.TextBoxStrasse.ShowBorderAlways = False
        Me.TextBoxStrasse.Size = New System.Drawing.Size(374, 20)
        Me.TextBoxStrasse.TabIndex = 4
        Me.TextBoxStrasse.TabStop = False
        Me.TextBoxStrasse.UseEnhancedPasswordChar = False
        '
        'TextBoxOrt
        '
        Me.TextBoxOrt.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxOrt.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBoxOrt.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Transparent
        Me.TextBoxOrt.DotBorderDepth = 4
        Me.TextBoxOrt.DotBorderGap = 5
        Me.TextBoxOrt.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Automatic
        Me.TextBoxOrt.ExtendedState = True
        Me.TextBoxOrt.Location = New System.Drawing.Point(77, 88)
        Me.TextBoxOrt.Name = "TextBoxOrt"
        Me.TextBoxOrt.ReadOnly = True
        Me.TextBoxOrt.ShowBorderAlways = False
        Me.TextBoxOrt.Size = New System.Drawing.Size(303, 20)
        Me.TextBoxOrt.TabIndex = 3
        Me.TextBoxOrt.TabStop = False
        Me.TextBoxOrt.UseEnhancedPasswordChar = False
        '
        'TextBoxPLZ
        '
        Me.TextBoxPLZ.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxPLZ.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBoxPLZ.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Transparent
        Me.TextBoxPLZ.DotBorderDepth = 4
        Me.TextBoxPLZ.DotBorderGap = 5
        Me.TextBoxPLZ.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Automatic
        Me.TextBoxPLZ.ExtendedState = True
        Me.TextBoxPLZ.Location = New System.Drawing.Point(6, 88)
        Me.TextBoxPLZ.Name = "TextBoxPLZ"
        Me.TextBoxPLZ.ReadOnly = True
        Me.TextBoxPLZ.ShowBorderAlways = False
        Me.TextBoxPLZ.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxPLZ.TabIndex = 2
        Me.TextBoxPLZ.TabStop = False
        Me.TextBoxPLZ.UseEnhancedPasswordChar = False
        '
        'btnAdresse
        '
        Me.btnAdresse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAdresse.Image = My.Resources.Resources.houses
        Me.btnAdresse.Location = New System.Drawing.Point(387, 19)
        Me.btnAdresse.Name = "btnAdresse"
        Me.btnAdresse.Size = New System.Drawing.Size(51, 36)
        Me.btnAdresse.TabIndex = 1
        Me.btnAdresse.UseVisualStyleBackColor = True
        '
        'TextBoxName1
        '
        Me.TextBoxName1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxName1.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBoxName1.BorderColorWhenControlIsNotInFocus = System.Drawing.Color.Transparent
        Me.TextBoxName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxName1.DotBorderDepth = 4
        Me.TextBoxName1.DotBorderGap = 5
        Me.TextBoxName1.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Automatic
        Me.TextBoxName1.ExtendedState = True
        Me.TextBoxName1.Location = New System.Drawing.Point(6, 19)
        Me.TextBoxName1.Multiline = True
        Me.TextBoxName1.Name = "TextBoxName1"
        Me.TextBoxName1.ReadOnly = True
        Me.TextBoxName1.ShowBorderAlways = False
        Me.TextBoxName1.Size = New System.Drawing.Size(375, 46)
        Me.TextBoxName1.TabIndex = 0
        Me.TextBoxName1.UseEnhancedPasswordChar = False
        '
        'uc_person_small
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbNameSmall)
        Me.Name = "uc_person_small"
        Me.Size = New System.Drawing.Size(460, 166)
        Me.gbNameSmall.ResumeLayout(False)
        Me.gbNameSmall.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbNameSmall As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxName1 As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents btnAdresse As System.Windows.Forms.Button
    Friend WithEvents TextBoxStrasse As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TextBoxOrt As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TextBoxPLZ As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TextBoxTelefon As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents btnKarte As System.Windows.Forms.Button
    Friend WithEvents EmailLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button

End Class
