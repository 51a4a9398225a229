<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_DauerMedikationsOptionen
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
        Me.gbZeitplan = New System.Windows.Forms.GroupBox()
        Me.ckAnpassen = New System.Windows.Forms.CheckBox()
        Me.lblZeitplanAktuell = New System.Windows.Forms.Label()
        Me.patientenZeitplanTextBox = New System.Windows.Forms.TextBox()
        Me.rbPatienten = New System.Windows.Forms.RadioButton()
        Me.rbStandard = New System.Windows.Forms.RadioButton()
        Me.cmdok = New System.Windows.Forms.Button()
        Me.gbZeitplan.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbZeitplan
        '
        Me.gbZeitplan.Controls.Add(Me.ckAnpassen)
        Me.gbZeitplan.Controls.Add(Me.lblZeitplanAktuell)
        Me.gbZeitplan.Controls.Add(Me.patientenZeitplanTextBox)
        Me.gbZeitplan.Controls.Add(Me.rbPatienten)
        Me.gbZeitplan.Controls.Add(Me.rbStandard)
        Me.gbZeitplan.ForeColor = System.Drawing.Color.Black
        Me.gbZeitplan.Location = New System.Drawing.Point(4, 4)
        Me.gbZeitplan.Name = "gbZeitplan"
        Me.gbZeitplan.Size = New System.Drawing.Size(404, 143)
        Me.gbZeitplan.TabIndex = 0
        Me.gbZeitplan.TabStop = False
        Me.gbZeitplan.Text = "Zeitplanvorgaben"
        '
        'ckAnpassen
        '
        Me.ckAnpassen.AutoSize = True
        Me.ckAnpassen.Checked = True
        Me.ckAnpassen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAnpassen.Location = New System.Drawing.Point(87, 94)
        Me.ckAnpassen.Name = "ckAnpassen"
        Me.ckAnpassen.Size = New System.Drawing.Size(251, 17)
        Me.ckAnpassen.TabIndex = 4
        Me.ckAnpassen.Text = "Zeitplan bei Änderungen automatisch anpassen"
        Me.ckAnpassen.UseVisualStyleBackColor = True
        '
        'lblZeitplanAktuell
        '
        Me.lblZeitplanAktuell.AutoSize = True
        Me.lblZeitplanAktuell.Location = New System.Drawing.Point(44, 70)
        Me.lblZeitplanAktuell.Name = "lblZeitplanAktuell"
        Me.lblZeitplanAktuell.Size = New System.Drawing.Size(41, 13)
        Me.lblZeitplanAktuell.TabIndex = 3
        Me.lblZeitplanAktuell.Text = "aktuell:"
        '
        'patientenZeitplanTextBox
        '
        Me.patientenZeitplanTextBox.Location = New System.Drawing.Point(87, 67)
        Me.patientenZeitplanTextBox.Name = "patientenZeitplanTextBox"
        Me.patientenZeitplanTextBox.Size = New System.Drawing.Size(311, 20)
        Me.patientenZeitplanTextBox.TabIndex = 2
        '
        'rbPatienten
        '
        Me.rbPatienten.AutoSize = True
        Me.rbPatienten.Checked = True
        Me.rbPatienten.Location = New System.Drawing.Point(24, 43)
        Me.rbPatienten.Name = "rbPatienten"
        Me.rbPatienten.Size = New System.Drawing.Size(193, 17)
        Me.rbPatienten.TabIndex = 1
        Me.rbPatienten.TabStop = True
        Me.rbPatienten.Text = "Immer Patientenzeitplan verwenden"
        Me.rbPatienten.UseVisualStyleBackColor = True
        '
        'rbStandard
        '
        Me.rbStandard.AutoSize = True
        Me.rbStandard.Location = New System.Drawing.Point(24, 20)
        Me.rbStandard.Name = "rbStandard"
        Me.rbStandard.Size = New System.Drawing.Size(191, 17)
        Me.rbStandard.TabIndex = 0
        Me.rbStandard.Text = "Immer Standardzeitplan verwenden"
        Me.rbStandard.UseVisualStyleBackColor = True
        '
        'cmdok
        '
        Me.cmdok.ForeColor = System.Drawing.Color.Black
        Me.cmdok.Location = New System.Drawing.Point(586, 485)
        Me.cmdok.Name = "cmdok"
        Me.cmdok.Size = New System.Drawing.Size(99, 23)
        Me.cmdok.TabIndex = 1
        Me.cmdok.Text = "Übernehmen"
        Me.cmdok.UseVisualStyleBackColor = True
        '
        'Uc_DauerMedikationsOptionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmdok)
        Me.Controls.Add(Me.gbZeitplan)
        Me.Name = "Uc_DauerMedikationsOptionen"
        Me.Size = New System.Drawing.Size(718, 545)
        Me.gbZeitplan.ResumeLayout(False)
        Me.gbZeitplan.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbZeitplan As System.Windows.Forms.GroupBox
    Friend WithEvents patientenZeitplanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents rbPatienten As System.Windows.Forms.RadioButton
    Friend WithEvents rbStandard As System.Windows.Forms.RadioButton
    Friend WithEvents lblZeitplanAktuell As System.Windows.Forms.Label
    Friend WithEvents ckAnpassen As System.Windows.Forms.CheckBox
    Friend WithEvents cmdok As System.Windows.Forms.Button

End Class
