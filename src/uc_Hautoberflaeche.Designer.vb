<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uc_Hautoberflaeche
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
        Me.gbHautoberfläche = New System.Windows.Forms.GroupBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.rbweiblich = New System.Windows.Forms.RadioButton
        Me.lblkg = New System.Windows.Forms.Label
        Me.lblcm = New System.Windows.Forms.Label
        Me.lblGeschlecht = New System.Windows.Forms.Label
        Me.rbmaennlich = New System.Windows.Forms.RadioButton
        Me.LblBerechnungsart = New System.Windows.Forms.Label
        Me.cbxBerechnungsart = New System.Windows.Forms.ComboBox
        Me.lblErgebnis = New System.Windows.Forms.Label
        Me.Ergebnis = New System.Windows.Forms.TextBox
        Me.lblGewicht = New System.Windows.Forms.Label
        Me.Gewicht = New System.Windows.Forms.TextBox
        Me.lblGroesse = New System.Windows.Forms.Label
        Me.Groesse = New System.Windows.Forms.TextBox
        Me.cmdOberflaeche = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbHautoberfläche.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbHautoberfläche
        '
        Me.gbHautoberfläche.Controls.Add(Me.Label1)
        Me.gbHautoberfläche.Controls.Add(Me.cmdSave)
        Me.gbHautoberfläche.Controls.Add(Me.rbweiblich)
        Me.gbHautoberfläche.Controls.Add(Me.lblkg)
        Me.gbHautoberfläche.Controls.Add(Me.lblcm)
        Me.gbHautoberfläche.Controls.Add(Me.lblGeschlecht)
        Me.gbHautoberfläche.Controls.Add(Me.rbmaennlich)
        Me.gbHautoberfläche.Controls.Add(Me.LblBerechnungsart)
        Me.gbHautoberfläche.Controls.Add(Me.cbxBerechnungsart)
        Me.gbHautoberfläche.Controls.Add(Me.lblErgebnis)
        Me.gbHautoberfläche.Controls.Add(Me.Ergebnis)
        Me.gbHautoberfläche.Controls.Add(Me.lblGewicht)
        Me.gbHautoberfläche.Controls.Add(Me.Gewicht)
        Me.gbHautoberfläche.Controls.Add(Me.lblGroesse)
        Me.gbHautoberfläche.Controls.Add(Me.Groesse)
        Me.gbHautoberfläche.Controls.Add(Me.cmdOberflaeche)
        Me.gbHautoberfläche.Location = New System.Drawing.Point(3, 3)
        Me.gbHautoberfläche.Name = "gbHautoberfläche"
        Me.gbHautoberfläche.Size = New System.Drawing.Size(418, 231)
        Me.gbHautoberfläche.TabIndex = 0
        Me.gbHautoberfläche.TabStop = False
        Me.gbHautoberfläche.Text = "Hautoberfläche"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(316, 37)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(96, 23)
        Me.cmdSave.TabIndex = 20
        Me.cmdSave.Text = "Übernehmen"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'rbweiblich
        '
        Me.rbweiblich.AutoSize = True
        Me.rbweiblich.Location = New System.Drawing.Point(110, 114)
        Me.rbweiblich.Name = "rbweiblich"
        Me.rbweiblich.Size = New System.Drawing.Size(63, 17)
        Me.rbweiblich.TabIndex = 17
        Me.rbweiblich.TabStop = True
        Me.rbweiblich.Text = "weiblich"
        Me.rbweiblich.UseVisualStyleBackColor = True
        '
        'lblkg
        '
        Me.lblkg.AutoSize = True
        Me.lblkg.Location = New System.Drawing.Point(295, 89)
        Me.lblkg.Name = "lblkg"
        Me.lblkg.Size = New System.Drawing.Size(19, 13)
        Me.lblkg.TabIndex = 19
        Me.lblkg.Text = "kg"
        '
        'lblcm
        '
        Me.lblcm.AutoSize = True
        Me.lblcm.Location = New System.Drawing.Point(295, 63)
        Me.lblcm.Name = "lblcm"
        Me.lblcm.Size = New System.Drawing.Size(21, 13)
        Me.lblcm.TabIndex = 18
        Me.lblcm.Text = "cm"
        '
        'lblGeschlecht
        '
        Me.lblGeschlecht.AutoSize = True
        Me.lblGeschlecht.Location = New System.Drawing.Point(8, 116)
        Me.lblGeschlecht.Name = "lblGeschlecht"
        Me.lblGeschlecht.Size = New System.Drawing.Size(61, 13)
        Me.lblGeschlecht.TabIndex = 17
        Me.lblGeschlecht.Text = "Geschlecht"
        '
        'rbmaennlich
        '
        Me.rbmaennlich.AutoSize = True
        Me.rbmaennlich.Location = New System.Drawing.Point(222, 114)
        Me.rbmaennlich.Name = "rbmaennlich"
        Me.rbmaennlich.Size = New System.Drawing.Size(67, 17)
        Me.rbmaennlich.TabIndex = 16
        Me.rbmaennlich.TabStop = True
        Me.rbmaennlich.Text = "männlich"
        Me.rbmaennlich.UseVisualStyleBackColor = True
        '
        'LblBerechnungsart
        '
        Me.LblBerechnungsart.AutoSize = True
        Me.LblBerechnungsart.Location = New System.Drawing.Point(6, 37)
        Me.LblBerechnungsart.Name = "LblBerechnungsart"
        Me.LblBerechnungsart.Size = New System.Drawing.Size(98, 13)
        Me.LblBerechnungsart.TabIndex = 15
        Me.LblBerechnungsart.Text = "Berechnungsformel"
        '
        'cbxBerechnungsart
        '
        Me.cbxBerechnungsart.FormattingEnabled = True
        Me.cbxBerechnungsart.Location = New System.Drawing.Point(110, 33)
        Me.cbxBerechnungsart.Name = "cbxBerechnungsart"
        Me.cbxBerechnungsart.Size = New System.Drawing.Size(179, 21)
        Me.cbxBerechnungsart.TabIndex = 14
        '
        'lblErgebnis
        '
        Me.lblErgebnis.AutoSize = True
        Me.lblErgebnis.Location = New System.Drawing.Point(6, 149)
        Me.lblErgebnis.Name = "lblErgebnis"
        Me.lblErgebnis.Size = New System.Drawing.Size(48, 13)
        Me.lblErgebnis.TabIndex = 13
        Me.lblErgebnis.Text = "Ergebnis"
        '
        'Ergebnis
        '
        Me.Ergebnis.Location = New System.Drawing.Point(110, 146)
        Me.Ergebnis.Name = "Ergebnis"
        Me.Ergebnis.ReadOnly = True
        Me.Ergebnis.Size = New System.Drawing.Size(179, 20)
        Me.Ergebnis.TabIndex = 12
        '
        'lblGewicht
        '
        Me.lblGewicht.AutoSize = True
        Me.lblGewicht.Location = New System.Drawing.Point(6, 89)
        Me.lblGewicht.Name = "lblGewicht"
        Me.lblGewicht.Size = New System.Drawing.Size(46, 13)
        Me.lblGewicht.TabIndex = 11
        Me.lblGewicht.Text = "Gewicht"
        '
        'Gewicht
        '
        Me.Gewicht.Location = New System.Drawing.Point(110, 86)
        Me.Gewicht.Name = "Gewicht"
        Me.Gewicht.Size = New System.Drawing.Size(179, 20)
        Me.Gewicht.TabIndex = 10
        '
        'lblGroesse
        '
        Me.lblGroesse.AutoSize = True
        Me.lblGroesse.Location = New System.Drawing.Point(6, 63)
        Me.lblGroesse.Name = "lblGroesse"
        Me.lblGroesse.Size = New System.Drawing.Size(36, 13)
        Me.lblGroesse.TabIndex = 9
        Me.lblGroesse.Text = "Größe"
        '
        'Groesse
        '
        Me.Groesse.Location = New System.Drawing.Point(110, 60)
        Me.Groesse.Name = "Groesse"
        Me.Groesse.Size = New System.Drawing.Size(179, 20)
        Me.Groesse.TabIndex = 8
        '
        'cmdOberflaeche
        '
        Me.cmdOberflaeche.Location = New System.Drawing.Point(316, 139)
        Me.cmdOberflaeche.Name = "cmdOberflaeche"
        Me.cmdOberflaeche.Size = New System.Drawing.Size(96, 23)
        Me.cmdOberflaeche.TabIndex = 7
        Me.cmdOberflaeche.Text = "Berechnen"
        Me.cmdOberflaeche.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(291, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "m²"
        '
        'Uc_Hautoberflaeche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbHautoberfläche)
        Me.Name = "Uc_Hautoberflaeche"
        Me.Size = New System.Drawing.Size(427, 238)
        Me.gbHautoberfläche.ResumeLayout(False)
        Me.gbHautoberfläche.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbHautoberfläche As System.Windows.Forms.GroupBox
    Friend WithEvents lblErgebnis As System.Windows.Forms.Label
    Friend WithEvents Ergebnis As System.Windows.Forms.TextBox
    Friend WithEvents lblGewicht As System.Windows.Forms.Label
    Friend WithEvents Gewicht As System.Windows.Forms.TextBox
    Friend WithEvents lblGroesse As System.Windows.Forms.Label
    Friend WithEvents Groesse As System.Windows.Forms.TextBox
    Friend WithEvents cmdOberflaeche As System.Windows.Forms.Button
    Friend WithEvents lblGeschlecht As System.Windows.Forms.Label
    Friend WithEvents rbmaennlich As System.Windows.Forms.RadioButton
    Friend WithEvents LblBerechnungsart As System.Windows.Forms.Label
    Friend WithEvents cbxBerechnungsart As System.Windows.Forms.ComboBox
    Friend WithEvents rbweiblich As System.Windows.Forms.RadioButton
    Friend WithEvents lblkg As System.Windows.Forms.Label
    Friend WithEvents lblcm As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
