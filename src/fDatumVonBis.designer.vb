<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fDatumVonBis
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
        Me.DatePickerBis = New System.Windows.Forms.DateTimePicker
        Me.lblBeschreibung = New System.Windows.Forms.Label
        Me.DatePickerVon = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'DatePickerBis
        '
        Me.DatePickerBis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePickerBis.Location = New System.Drawing.Point(53, 118)
        Me.DatePickerBis.Name = "DatePickerBis"
        Me.DatePickerBis.ShowCheckBox = True
        Me.DatePickerBis.Size = New System.Drawing.Size(253, 20)
        Me.DatePickerBis.TabIndex = 5
        '
        'lblBeschreibung
        '
        Me.lblBeschreibung.Location = New System.Drawing.Point(50, 9)
        Me.lblBeschreibung.Name = "lblBeschreibung"
        Me.lblBeschreibung.Size = New System.Drawing.Size(256, 60)
        Me.lblBeschreibung.TabIndex = 4
        Me.lblBeschreibung.Text = "Beschreibung"
        '
        'DatePickerVon
        '
        Me.DatePickerVon.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePickerVon.Location = New System.Drawing.Point(52, 97)
        Me.DatePickerVon.Name = "DatePickerVon"
        Me.DatePickerVon.ShowCheckBox = True
        Me.DatePickerVon.Size = New System.Drawing.Size(253, 20)
        Me.DatePickerVon.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "von:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "bis:"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(150, 144)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Abbrechen"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(230, 144)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(76, 23)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "Übernehmen"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'fDatumVonBis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 215)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DatePickerVon)
        Me.Controls.Add(Me.DatePickerBis)
        Me.Controls.Add(Me.lblBeschreibung)
        Me.Name = "fDatumVonBis"
        Me.Text = "fDatumVonBis"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DatePickerBis As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblBeschreibung As System.Windows.Forms.Label
    Friend WithEvents DatePickerVon As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
