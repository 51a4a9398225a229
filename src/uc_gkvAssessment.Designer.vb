<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_gkvAssessment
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
        Me.components = New System.ComponentModel.Container()
        Me.VoiSchmerzSymptomatikLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBoxMain = New System.Windows.Forms.GroupBox()
        Me.dtksgDatum = New System.Windows.Forms.DateTimePicker()
        Me.TblSymptomeEvaluationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.nud_gastro = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_neuro = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_repkard = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_ulz = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_urogen = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_SchmerzSymptomatik = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.nud_existenz = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_bezugssystem = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_sozi = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.nud_ethnik = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.tbKrise = New System.Windows.Forms.TrackBar()
        Me.tbbezugssystem = New System.Windows.Forms.TrackBar()
        Me.tbsozialrecht = New System.Windows.Forms.TrackBar()
        Me.tbethik = New System.Windows.Forms.TrackBar()
        Me.GroupBoxBeschreibung = New System.Windows.Forms.GroupBox()
        Me.KsgSymptomBeschreibungTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.GroupBoxSonstiges = New System.Windows.Forms.GroupBox()
        Me.nud_sonstiges = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.tbsonstige = New System.Windows.Forms.TrackBar()
        Me.KsgSonstigesTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.tbGastro = New System.Windows.Forms.TrackBar()
        Me.tbneuro = New System.Windows.Forms.TrackBar()
        Me.tbrespirat = New System.Windows.Forms.TrackBar()
        Me.tbulz = New System.Windows.Forms.TrackBar()
        Me.tburogenital = New System.Windows.Forms.TrackBar()
        Me.VoiSchmerzSymptomatikTrackBar = New System.Windows.Forms.TrackBar()
        Me.GroupBoxMain.SuspendLayout()
        CType(Me.TblSymptomeEvaluationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_gastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_neuro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_repkard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ulz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_urogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SchmerzSymptomatik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nud_existenz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_bezugssystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_sozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_ethnik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbKrise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbbezugssystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbsozialrecht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbethik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxBeschreibung.SuspendLayout()
        Me.GroupBoxSonstiges.SuspendLayout()
        CType(Me.nud_sonstiges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbsonstige, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbGastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbneuro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrespirat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbulz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tburogenital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoiSchmerzSymptomatikTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VoiSchmerzSymptomatikLabel
        '
        Me.VoiSchmerzSymptomatikLabel.AutoSize = True
        Me.VoiSchmerzSymptomatikLabel.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoiSchmerzSymptomatikLabel.Location = New System.Drawing.Point(7, 39)
        Me.VoiSchmerzSymptomatikLabel.Name = "VoiSchmerzSymptomatikLabel"
        Me.VoiSchmerzSymptomatikLabel.Size = New System.Drawing.Size(193, 15)
        Me.VoiSchmerzSymptomatikLabel.TabIndex = 0
        Me.VoiSchmerzSymptomatikLabel.Text = "ausgeprägte Schmerz Symptomatik:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ausgeprägte urogenitale Symptomatik:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 51)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ausgeprägte ulzerierende / exulzerierende Wunden oder Tumore:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 51)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "ausgeprägte respiratorische / kardiale Symptomatik"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(385, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 51)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "ausgeprägte neurologische / psychiatrische / psychische Symptomatik"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(385, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 33)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "ausgeprägte gastrointestinale Symptomatik:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(26, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "ethische Konflikte"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "sozial-rechtliche Probleme"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(385, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 37)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Unterstützungsbedarf des Bezugssystems"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(385, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 37)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "existenzielle Krisensituation Patient"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxMain
        '
        Me.GroupBoxMain.Controls.Add(Me.dtksgDatum)
        Me.GroupBoxMain.Controls.Add(Me.nud_gastro)
        Me.GroupBoxMain.Controls.Add(Me.nud_neuro)
        Me.GroupBoxMain.Controls.Add(Me.nud_repkard)
        Me.GroupBoxMain.Controls.Add(Me.nud_ulz)
        Me.GroupBoxMain.Controls.Add(Me.nud_urogen)
        Me.GroupBoxMain.Controls.Add(Me.nud_SchmerzSymptomatik)
        Me.GroupBoxMain.Controls.Add(Me.GroupBox3)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxBeschreibung)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxSonstiges)
        Me.GroupBoxMain.Controls.Add(Me.Label5)
        Me.GroupBoxMain.Controls.Add(Me.tbGastro)
        Me.GroupBoxMain.Controls.Add(Me.Label4)
        Me.GroupBoxMain.Controls.Add(Me.tbneuro)
        Me.GroupBoxMain.Controls.Add(Me.Label3)
        Me.GroupBoxMain.Controls.Add(Me.tbrespirat)
        Me.GroupBoxMain.Controls.Add(Me.Label2)
        Me.GroupBoxMain.Controls.Add(Me.tbulz)
        Me.GroupBoxMain.Controls.Add(Me.Label1)
        Me.GroupBoxMain.Controls.Add(Me.tburogenital)
        Me.GroupBoxMain.Controls.Add(Me.VoiSchmerzSymptomatikLabel)
        Me.GroupBoxMain.Controls.Add(Me.VoiSchmerzSymptomatikTrackBar)
        Me.GroupBoxMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMain.Location = New System.Drawing.Point(3, 16)
        Me.GroupBoxMain.Name = "GroupBoxMain"
        Me.GroupBoxMain.Size = New System.Drawing.Size(840, 479)
        Me.GroupBoxMain.TabIndex = 0
        Me.GroupBoxMain.TabStop = False
        Me.GroupBoxMain.Text = "Komplexes Symptomgeschehen Assessment für Evaluation und Antrag am"
        '
        'dtksgDatum
        '
        Me.dtksgDatum.CalendarForeColor = System.Drawing.Color.Black
        Me.dtksgDatum.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.dtksgDatum.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgDatum", True))
        Me.dtksgDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtksgDatum.Location = New System.Drawing.Point(551, 0)
        Me.dtksgDatum.Name = "dtksgDatum"
        Me.dtksgDatum.Size = New System.Drawing.Size(210, 20)
        Me.dtksgDatum.TabIndex = 1
        '
        'TblSymptomeEvaluationBindingSource
        '
        Me.TblSymptomeEvaluationBindingSource.DataSource = GetType(tblSymptomeEvaluation)
        '
        'nud_gastro
        '
        Me.nud_gastro.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_gastro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgGastroSymptomatik", True))
        Me.nud_gastro.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_gastro.Location = New System.Drawing.Point(711, 81)
        Me.nud_gastro.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_gastro.Name = "nud_gastro"
        Me.nud_gastro.ShowBorderAlways = True
        Me.nud_gastro.Size = New System.Drawing.Size(33, 18)
        Me.nud_gastro.TabIndex = 21
        Me.nud_gastro.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_gastro.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_gastro.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_gastro.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_neuro
        '
        Me.nud_neuro.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_neuro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgNeuroPsychoSymptomatik", True))
        Me.nud_neuro.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_neuro.Location = New System.Drawing.Point(711, 39)
        Me.nud_neuro.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_neuro.Name = "nud_neuro"
        Me.nud_neuro.ShowBorderAlways = True
        Me.nud_neuro.Size = New System.Drawing.Size(33, 18)
        Me.nud_neuro.TabIndex = 20
        Me.nud_neuro.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_neuro.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_neuro.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_neuro.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_repkard
        '
        Me.nud_repkard.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_repkard.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgRespiratKardialSymptomatik", True))
        Me.nud_repkard.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_repkard.Location = New System.Drawing.Point(333, 179)
        Me.nud_repkard.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_repkard.Name = "nud_repkard"
        Me.nud_repkard.ShowBorderAlways = True
        Me.nud_repkard.Size = New System.Drawing.Size(33, 18)
        Me.nud_repkard.TabIndex = 18
        Me.nud_repkard.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_repkard.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_repkard.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_repkard.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_ulz
        '
        Me.nud_ulz.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_ulz.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgUlzerWundenTumore", True))
        Me.nud_ulz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_ulz.Location = New System.Drawing.Point(333, 131)
        Me.nud_ulz.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_ulz.Name = "nud_ulz"
        Me.nud_ulz.ShowBorderAlways = True
        Me.nud_ulz.Size = New System.Drawing.Size(33, 18)
        Me.nud_ulz.TabIndex = 17
        Me.nud_ulz.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_ulz.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_ulz.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_ulz.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_urogen
        '
        Me.nud_urogen.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_urogen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgUroGenitalSymptomatik", True))
        Me.nud_urogen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_urogen.Location = New System.Drawing.Point(333, 83)
        Me.nud_urogen.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_urogen.Name = "nud_urogen"
        Me.nud_urogen.ShowBorderAlways = True
        Me.nud_urogen.Size = New System.Drawing.Size(33, 18)
        Me.nud_urogen.TabIndex = 16
        Me.nud_urogen.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_urogen.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_urogen.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_urogen.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_SchmerzSymptomatik
        '
        Me.nud_SchmerzSymptomatik.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_SchmerzSymptomatik.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgSchmerzSymptomatik", True))
        Me.nud_SchmerzSymptomatik.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_SchmerzSymptomatik.Location = New System.Drawing.Point(333, 35)
        Me.nud_SchmerzSymptomatik.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_SchmerzSymptomatik.Name = "nud_SchmerzSymptomatik"
        Me.nud_SchmerzSymptomatik.ShowBorderAlways = True
        Me.nud_SchmerzSymptomatik.Size = New System.Drawing.Size(33, 18)
        Me.nud_SchmerzSymptomatik.TabIndex = 15
        Me.nud_SchmerzSymptomatik.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_SchmerzSymptomatik.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_SchmerzSymptomatik.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_SchmerzSymptomatik.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.nud_existenz)
        Me.GroupBox3.Controls.Add(Me.nud_bezugssystem)
        Me.GroupBox3.Controls.Add(Me.nud_sozi)
        Me.GroupBox3.Controls.Add(Me.nud_ethnik)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.tbKrise)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.tbbezugssystem)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.tbsozialrecht)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.tbethik)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 352)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(761, 117)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Weiteres komplexen Geschehen:"
        '
        'nud_existenz
        '
        Me.nud_existenz.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_existenz.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgKrisePatient", True))
        Me.nud_existenz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_existenz.Location = New System.Drawing.Point(705, 83)
        Me.nud_existenz.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_existenz.Name = "nud_existenz"
        Me.nud_existenz.ShowBorderAlways = True
        Me.nud_existenz.Size = New System.Drawing.Size(33, 18)
        Me.nud_existenz.TabIndex = 22
        Me.nud_existenz.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_existenz.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_existenz.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_existenz.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_bezugssystem
        '
        Me.nud_bezugssystem.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_bezugssystem.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgUnterstBezugssystem", True))
        Me.nud_bezugssystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_bezugssystem.Location = New System.Drawing.Point(705, 38)
        Me.nud_bezugssystem.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_bezugssystem.Name = "nud_bezugssystem"
        Me.nud_bezugssystem.ShowBorderAlways = True
        Me.nud_bezugssystem.Size = New System.Drawing.Size(33, 18)
        Me.nud_bezugssystem.TabIndex = 21
        Me.nud_bezugssystem.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_bezugssystem.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_bezugssystem.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_bezugssystem.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_sozi
        '
        Me.nud_sozi.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_sozi.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgsozialRechtlProbleme", True))
        Me.nud_sozi.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_sozi.Location = New System.Drawing.Point(327, 84)
        Me.nud_sozi.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_sozi.Name = "nud_sozi"
        Me.nud_sozi.ShowBorderAlways = True
        Me.nud_sozi.Size = New System.Drawing.Size(33, 18)
        Me.nud_sozi.TabIndex = 20
        Me.nud_sozi.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_sozi.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_sozi.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_sozi.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'nud_ethnik
        '
        Me.nud_ethnik.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_ethnik.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgEthikKonflikte", True))
        Me.nud_ethnik.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_ethnik.Location = New System.Drawing.Point(327, 42)
        Me.nud_ethnik.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_ethnik.Name = "nud_ethnik"
        Me.nud_ethnik.ShowBorderAlways = True
        Me.nud_ethnik.Size = New System.Drawing.Size(33, 18)
        Me.nud_ethnik.TabIndex = 19
        Me.nud_ethnik.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_ethnik.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_ethnik.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_ethnik.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'tbKrise
        '
        Me.tbKrise.AutoSize = False
        Me.tbKrise.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgKrisePatient", True))
        Me.tbKrise.LargeChange = 1
        Me.tbKrise.Location = New System.Drawing.Point(597, 74)
        Me.tbKrise.Maximum = 4
        Me.tbKrise.Name = "tbKrise"
        Me.tbKrise.Size = New System.Drawing.Size(104, 32)
        Me.tbKrise.TabIndex = 15
        '
        'tbbezugssystem
        '
        Me.tbbezugssystem.AutoSize = False
        Me.tbbezugssystem.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgUnterstBezugssystem", True))
        Me.tbbezugssystem.LargeChange = 1
        Me.tbbezugssystem.Location = New System.Drawing.Point(597, 27)
        Me.tbbezugssystem.Maximum = 4
        Me.tbbezugssystem.Name = "tbbezugssystem"
        Me.tbbezugssystem.Size = New System.Drawing.Size(104, 32)
        Me.tbbezugssystem.TabIndex = 13
        '
        'tbsozialrecht
        '
        Me.tbsozialrecht.AutoSize = False
        Me.tbsozialrecht.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgsozialRechtlProbleme", True))
        Me.tbsozialrecht.LargeChange = 1
        Me.tbsozialrecht.Location = New System.Drawing.Point(217, 75)
        Me.tbsozialrecht.Maximum = 4
        Me.tbsozialrecht.Name = "tbsozialrecht"
        Me.tbsozialrecht.Size = New System.Drawing.Size(104, 32)
        Me.tbsozialrecht.TabIndex = 11
        '
        'tbethik
        '
        Me.tbethik.AutoSize = False
        Me.tbethik.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgEthikKonflikte", True))
        Me.tbethik.LargeChange = 1
        Me.tbethik.Location = New System.Drawing.Point(217, 31)
        Me.tbethik.Maximum = 4
        Me.tbethik.Name = "tbethik"
        Me.tbethik.Size = New System.Drawing.Size(104, 32)
        Me.tbethik.TabIndex = 9
        '
        'GroupBoxBeschreibung
        '
        Me.GroupBoxBeschreibung.Controls.Add(Me.KsgSymptomBeschreibungTextBox)
        Me.GroupBoxBeschreibung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBeschreibung.Location = New System.Drawing.Point(6, 219)
        Me.GroupBoxBeschreibung.Name = "GroupBoxBeschreibung"
        Me.GroupBoxBeschreibung.Size = New System.Drawing.Size(761, 127)
        Me.GroupBoxBeschreibung.TabIndex = 13
        Me.GroupBoxBeschreibung.TabStop = False
        Me.GroupBoxBeschreibung.Text = "Nähere Beschreibung des komplexen Symptomgeschehens:"
        '
        'KsgSymptomBeschreibungTextBox
        '
        Me.KsgSymptomBeschreibungTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.KsgSymptomBeschreibungTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.KsgSymptomBeschreibungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSymptomeEvaluationBindingSource, "ksgSymptomBeschreibung", True))
        Me.KsgSymptomBeschreibungTextBox.DotBorderDepth = 4
        Me.KsgSymptomBeschreibungTextBox.DotBorderGap = 5
        Me.KsgSymptomBeschreibungTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Standard
        Me.KsgSymptomBeschreibungTextBox.ExtendedState = True
        Me.KsgSymptomBeschreibungTextBox.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KsgSymptomBeschreibungTextBox.ForeColor = System.Drawing.Color.Black
        Me.KsgSymptomBeschreibungTextBox.Location = New System.Drawing.Point(6, 21)
        Me.KsgSymptomBeschreibungTextBox.Multiline = True
        Me.KsgSymptomBeschreibungTextBox.Name = "KsgSymptomBeschreibungTextBox"
        Me.KsgSymptomBeschreibungTextBox.ShowBorderAlways = True
        Me.KsgSymptomBeschreibungTextBox.Size = New System.Drawing.Size(749, 100)
        Me.KsgSymptomBeschreibungTextBox.TabIndex = 1
        Me.KsgSymptomBeschreibungTextBox.UseEnhancedPasswordChar = False
        '
        'GroupBoxSonstiges
        '
        Me.GroupBoxSonstiges.Controls.Add(Me.nud_sonstiges)
        Me.GroupBoxSonstiges.Controls.Add(Me.tbsonstige)
        Me.GroupBoxSonstiges.Controls.Add(Me.KsgSonstigesTextBox)
        Me.GroupBoxSonstiges.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSonstiges.Location = New System.Drawing.Point(388, 117)
        Me.GroupBoxSonstiges.Name = "GroupBoxSonstiges"
        Me.GroupBoxSonstiges.Size = New System.Drawing.Size(396, 94)
        Me.GroupBoxSonstiges.TabIndex = 12
        Me.GroupBoxSonstiges.TabStop = False
        Me.GroupBoxSonstiges.Text = "Sonstiges komplexes Symptomgeschehen"
        '
        'nud_sonstiges
        '
        Me.nud_sonstiges.BorderColor = System.Drawing.SystemColors.Highlight
        Me.nud_sonstiges.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgSonstigeSymptomatik", True))
        Me.nud_sonstiges.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nud_sonstiges.Location = New System.Drawing.Point(323, 43)
        Me.nud_sonstiges.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nud_sonstiges.Name = "nud_sonstiges"
        Me.nud_sonstiges.ShowBorderAlways = True
        Me.nud_sonstiges.Size = New System.Drawing.Size(33, 18)
        Me.nud_sonstiges.TabIndex = 20
        Me.nud_sonstiges.UpDownArrowPressedBackColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nud_sonstiges.UpDownArrowsColor = System.Drawing.SystemColors.ControlText
        Me.nud_sonstiges.UpDownButtonNormalBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.nud_sonstiges.UpDownButtonOnFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'tbsonstige
        '
        Me.tbsonstige.AutoSize = False
        Me.tbsonstige.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgSonstigeSymptomatik", True))
        Me.tbsonstige.LargeChange = 1
        Me.tbsonstige.Location = New System.Drawing.Point(215, 32)
        Me.tbsonstige.Maximum = 4
        Me.tbsonstige.Name = "tbsonstige"
        Me.tbsonstige.Size = New System.Drawing.Size(104, 32)
        Me.tbsonstige.TabIndex = 12
        '
        'KsgSonstigesTextBox
        '
        Me.KsgSonstigesTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.KsgSonstigesTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.KsgSonstigesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSymptomeEvaluationBindingSource, "ksgSonstiges", True))
        Me.KsgSonstigesTextBox.DotBorderDepth = 4
        Me.KsgSonstigesTextBox.DotBorderGap = 5
        Me.KsgSonstigesTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Standard
        Me.KsgSonstigesTextBox.ExtendedState = True
        Me.KsgSonstigesTextBox.Font = New System.Drawing.Font("Microsoft JhengHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KsgSonstigesTextBox.ForeColor = System.Drawing.Color.Black
        Me.KsgSonstigesTextBox.Location = New System.Drawing.Point(6, 24)
        Me.KsgSonstigesTextBox.Multiline = True
        Me.KsgSonstigesTextBox.Name = "KsgSonstigesTextBox"
        Me.KsgSonstigesTextBox.ShowBorderAlways = True
        Me.KsgSonstigesTextBox.Size = New System.Drawing.Size(201, 64)
        Me.KsgSonstigesTextBox.TabIndex = 1
        Me.KsgSonstigesTextBox.UseEnhancedPasswordChar = False
        '
        'tbGastro
        '
        Me.tbGastro.AutoSize = False
        Me.tbGastro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgGastroSymptomatik", True))
        Me.tbGastro.LargeChange = 1
        Me.tbGastro.Location = New System.Drawing.Point(601, 75)
        Me.tbGastro.Maximum = 4
        Me.tbGastro.Name = "tbGastro"
        Me.tbGastro.Size = New System.Drawing.Size(104, 32)
        Me.tbGastro.TabIndex = 11
        '
        'tbneuro
        '
        Me.tbneuro.AutoSize = False
        Me.tbneuro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgNeuroPsychoSymptomatik", True))
        Me.tbneuro.LargeChange = 1
        Me.tbneuro.Location = New System.Drawing.Point(601, 30)
        Me.tbneuro.Maximum = 4
        Me.tbneuro.Name = "tbneuro"
        Me.tbneuro.Size = New System.Drawing.Size(104, 32)
        Me.tbneuro.TabIndex = 9
        '
        'tbrespirat
        '
        Me.tbrespirat.AutoSize = False
        Me.tbrespirat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgRespiratKardialSymptomatik", True))
        Me.tbrespirat.LargeChange = 1
        Me.tbrespirat.Location = New System.Drawing.Point(223, 171)
        Me.tbrespirat.Maximum = 4
        Me.tbrespirat.Name = "tbrespirat"
        Me.tbrespirat.Size = New System.Drawing.Size(104, 32)
        Me.tbrespirat.TabIndex = 7
        '
        'tbulz
        '
        Me.tbulz.AutoSize = False
        Me.tbulz.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgUlzerWundenTumore", True))
        Me.tbulz.LargeChange = 1
        Me.tbulz.Location = New System.Drawing.Point(223, 123)
        Me.tbulz.Maximum = 4
        Me.tbulz.Name = "tbulz"
        Me.tbulz.Size = New System.Drawing.Size(104, 32)
        Me.tbulz.TabIndex = 5
        '
        'tburogenital
        '
        Me.tburogenital.AutoSize = False
        Me.tburogenital.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgUroGenitalSymptomatik", True))
        Me.tburogenital.LargeChange = 1
        Me.tburogenital.Location = New System.Drawing.Point(223, 75)
        Me.tburogenital.Maximum = 4
        Me.tburogenital.Name = "tburogenital"
        Me.tburogenital.Size = New System.Drawing.Size(104, 32)
        Me.tburogenital.TabIndex = 3
        '
        'VoiSchmerzSymptomatikTrackBar
        '
        Me.VoiSchmerzSymptomatikTrackBar.AutoSize = False
        Me.VoiSchmerzSymptomatikTrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSymptomeEvaluationBindingSource, "ksgSchmerzSymptomatik", True))
        Me.VoiSchmerzSymptomatikTrackBar.LargeChange = 1
        Me.VoiSchmerzSymptomatikTrackBar.Location = New System.Drawing.Point(223, 27)
        Me.VoiSchmerzSymptomatikTrackBar.Maximum = 4
        Me.VoiSchmerzSymptomatikTrackBar.Name = "VoiSchmerzSymptomatikTrackBar"
        Me.VoiSchmerzSymptomatikTrackBar.Size = New System.Drawing.Size(104, 32)
        Me.VoiSchmerzSymptomatikTrackBar.TabIndex = 1
        '
        'uc_gkvAssessment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBoxMain)
        Me.Name = "uc_gkvAssessment"
        Me.Size = New System.Drawing.Size(876, 543)
        Me.GroupBoxMain.ResumeLayout(False)
        Me.GroupBoxMain.PerformLayout()
        CType(Me.TblSymptomeEvaluationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_gastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_neuro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_repkard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ulz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_urogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SchmerzSymptomatik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.nud_existenz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_bezugssystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_sozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_ethnik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbKrise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbbezugssystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbsozialrecht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbethik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxBeschreibung.ResumeLayout(False)
        Me.GroupBoxBeschreibung.PerformLayout()
        Me.GroupBoxSonstiges.ResumeLayout(False)
        Me.GroupBoxSonstiges.PerformLayout()
        CType(Me.nud_sonstiges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbsonstige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbGastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbneuro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrespirat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbulz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tburogenital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoiSchmerzSymptomatikTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxMain As System.Windows.Forms.GroupBox
    Friend WithEvents VoiSchmerzSymptomatikTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents TblSymptomeEvaluationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tburogenital As System.Windows.Forms.TrackBar
    Friend WithEvents tbrespirat As System.Windows.Forms.TrackBar
    Friend WithEvents tbulz As System.Windows.Forms.TrackBar
    Friend WithEvents tbneuro As System.Windows.Forms.TrackBar
    Friend WithEvents tbGastro As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBoxSonstiges As System.Windows.Forms.GroupBox
    Friend WithEvents tbsonstige As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBoxBeschreibung As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbethik As System.Windows.Forms.TrackBar
    Friend WithEvents tbbezugssystem As System.Windows.Forms.TrackBar
    Friend WithEvents tbsozialrecht As System.Windows.Forms.TrackBar
    Friend WithEvents tbKrise As System.Windows.Forms.TrackBar
    Friend WithEvents KsgSonstigesTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents KsgSymptomBeschreibungTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents nud_SchmerzSymptomatik As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_ulz As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_urogen As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_repkard As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_ethnik As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_sozi As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_neuro As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_gastro As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_existenz As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_bezugssystem As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents nud_sonstiges As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents VoiSchmerzSymptomatikLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtksgDatum As System.Windows.Forms.DateTimePicker

End Class
