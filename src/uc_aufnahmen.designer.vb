Partial Class uc_aufnahmen
	Inherits uc_detail
    Friend WithEvents TblVerordnungsZyklenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDiagnosenInVerordnungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblverordnungenBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents tabAufnahme As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
	Friend WithEvents gbSozial As System.Windows.Forms.GroupBox
	Friend WithEvents Pat_wosIDLabel As System.Windows.Forms.Label
	Friend WithEvents Voz_wosIDComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
	Friend WithEvents gbPflegestufe As System.Windows.Forms.GroupBox
	Friend WithEvents vozPflegestufeBeginnBeantragtCheckBox As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
	Friend WithEvents VozPflegestufeNumericUpDown As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
	Friend WithEvents gbWunsch As System.Windows.Forms.GroupBox
	Friend WithEvents PatWunschTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
	Friend WithEvents Pat_mitidLabel As System.Windows.Forms.Label
	Friend WithEvents voz_mitidComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
	Friend WithEvents gbErstkontakt As System.Windows.Forms.GroupBox
	Friend WithEvents BrbErstKontaktimAmbulant As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
	Friend WithEvents BrbErstKontaktimKH As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents PatErstkontaktLabel As System.Windows.Forms.Label
    Friend WithEvents tabEnde As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents VozDatumBeginnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents tabSituation As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents gbAbschluss As System.Windows.Forms.GroupBox
    Friend WithEvents vozDatumEndeField As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbPflegeEnde As System.Windows.Forms.GroupBox
    Friend WithEvents cbPflegeEndeBeantragt As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents UpDownPflegeEnde As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents gbEndeGrund As System.Windows.Forms.GroupBox
    Friend WithEvents rbStablilisierung As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents rbKausalerTherapieansatz As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents rbVerlegung As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents rbVerstorben As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents rbAblaufVerordnung As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents vozGrundSonstiges As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents rbSonstiges As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton
    Friend WithEvents gbAufnahmen As System.Windows.Forms.GroupBox
    Friend WithEvents TblVerordnungsZyklenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblWohnsituationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gpDiagnosen As System.Windows.Forms.GroupBox
    Friend WithEvents ucd As dradedor.uc_diagnosen
    Friend WithEvents TabPageassessment As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents UcgkvAssessment As dradedor.uc_gkvAssessment
    Friend WithEvents TabStripAufnahme As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents TabAngehoerige As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents ucangehoerige As dradedor.uc_angehoerige
    Friend WithEvents tabBetreuungsnetz As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents UcPatientenBetreuung As dradedor.uc_patientenbetreuung
    Friend WithEvents BNAufnahme As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VozDatumBeginnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VozDatumEndeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents VozAbschlussUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents voz_agsid As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TblARGEStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVollmachtartenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbDiagnoseArten As System.Windows.Forms.GroupBox
    Friend WithEvents voz_dgaid As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TblDiagnoseartenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gbPatWunschErfuellt As System.Windows.Forms.GroupBox
    Friend WithEvents cbPatWunschErfuellt As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TblPatientenWunschErfuelltBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblApplikationenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPrintLeistungsnachweis As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents LeistungsnachweisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvaluationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents rbKeinSAPVBedarf As Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton

    Friend WithEvents LNWNeu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPatientenWunschSonstiges As System.Windows.Forms.Label
    Friend WithEvents vozPatientenWunschLevel As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents TblWohnsituationenBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TblAnswersBindingSourceKongruent As System.Windows.Forms.BindingSource
    Friend WithEvents TblAnswersBindingSourceRealisierbar As System.Windows.Forms.BindingSource
    Friend WithEvents gbAngaben As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents vozPalliativeRehabilitation As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbvoz_voz_ansIDErwartungenRealisierbar As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents cbvoz_ansIDErwartungenKongruent As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents vozKeineLebensverlaengerndenMassnahmen As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents vozSymptomlinderung As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents vozKeinKrankenhaus As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents vozSelbstbestimmung As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents vozInRuheGelassenWerden As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents cbKeineAngabe As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents gbBedarf As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents vozUnterstuetzungBetreuungsnetz As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents vozSicherung As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents vozPalliativMedPflege As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Evaluation2012ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BinaryTextComboBox1 As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TblMassnahmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FallstatistikIxritiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbFallMitarbeiter As System.Windows.Forms.GroupBox
    Friend WithEvents dgvFallMitarbeiter As System.Windows.Forms.DataGridView
    Friend WithEvents btnFallMitarbeiterNeu As System.Windows.Forms.Button
    Friend WithEvents TblMitarbeiterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblFallMitarbeiterBindingSource As System.Windows.Forms.BindingSource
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TblVerordnungsZyklenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDiagnosenInVerordnungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblverordnungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblWohnsituationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblWohnsituationenBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblARGEStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblVollmachtartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDiagnoseartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPatientenWunschErfuelltBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblApplikationenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblAnswersBindingSourceKongruent = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblAnswersBindingSourceRealisierbar = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMassnahmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMitarbeiterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblFallMitarbeiterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BNAufnahme = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TBPrintLeistungsnachweis = New System.Windows.Forms.ToolStripDropDownButton()
        Me.LeistungsnachweisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LNWNeu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Evaluation2012ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FallstatistikIxritiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbAufnahmen = New System.Windows.Forms.GroupBox()
        Me.TblVerordnungsZyklenDataGridView = New System.Windows.Forms.DataGridView()
        Me.VozDatumBeginnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VozDatumEndeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VozAbschlussUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbFallMitarbeiter = New System.Windows.Forms.GroupBox()
        Me.dgvFallMitarbeiter = New System.Windows.Forms.DataGridView()
        Me.btnFallMitarbeiterNeu = New System.Windows.Forms.Button()
        Me.dgv_fmi_mitID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.dgvFallMitarbeiterSort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabStripAufnahme = New Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip()
        Me.tabAufnahme = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.gbErstkontakt = New System.Windows.Forms.GroupBox()
        Me.PatErstkontaktLabel = New System.Windows.Forms.Label()
        Me.VozDatumBeginnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BrbErstKontaktimAmbulant = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.BrbErstKontaktimKH = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.Pat_mitidLabel = New System.Windows.Forms.Label()
        Me.voz_mitidComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.gbSozial = New System.Windows.Forms.GroupBox()
        Me.Pat_wosIDLabel = New System.Windows.Forms.Label()
        Me.Voz_wosIDComboBox = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.voz_agsid = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.gbPflegestufe = New System.Windows.Forms.GroupBox()
        Me.VozPflegestufeNumericUpDown = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.vozPflegestufeBeginnBeantragtCheckBox = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.GbPflegeGrad = New System.Windows.Forms.GroupBox()
        Me.VozPflegeGradBeginnNumericUpDown = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.vozPflegeGradBeginnBeantragtCheckBox = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.gbDiagnoseArten = New System.Windows.Forms.GroupBox()
        Me.voz_dgaid = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.gpDiagnosen = New System.Windows.Forms.GroupBox()
        Me.ucd = New dradedor.uc_diagnosen()
        Me.tabSituation = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.cbKeineAngabe = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.gbAngaben = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.vozPalliativeRehabilitation = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.vozSymptomlinderung = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.vozKeinKrankenhaus = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.vozKeineLebensverlaengerndenMassnahmen = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.vozInRuheGelassenWerden = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.vozSelbstbestimmung = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.gbWunsch = New System.Windows.Forms.GroupBox()
        Me.lblPatientenWunschSonstiges = New System.Windows.Forms.Label()
        Me.PatWunschTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.vozPatientenWunschLevel = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbvoz_ansIDErwartungenKongruent = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbvoz_voz_ansIDErwartungenRealisierbar = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.gbBedarf = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.vozUnterstuetzungBetreuungsnetz = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.vozSicherung = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.vozPalliativMedPflege = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BinaryTextComboBox1 = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.tabEnde = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.gbAbschluss = New System.Windows.Forms.GroupBox()
        Me.vozDatumEndeField = New System.Windows.Forms.DateTimePicker()
        Me.gbEndeGrund = New System.Windows.Forms.GroupBox()
        Me.rbStablilisierung = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.rbKausalerTherapieansatz = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.rbVerlegung = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.rbVerstorben = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.rbAblaufVerordnung = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.rbKeinSAPVBedarf = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.rbSonstiges = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryRadioButton()
        Me.vozGrundSonstiges = New Binarymission.WinFormControls.TextControls.BinaryExtendedText()
        Me.gbPflegeEnde = New System.Windows.Forms.GroupBox()
        Me.UpDownPflegeEnde = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.cbPflegeEndeBeantragt = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.gbPflegeGradEnde = New System.Windows.Forms.GroupBox()
        Me.UpDownPflegeGradEnde = New Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown()
        Me.cbPflegeGradEndeBeantragt = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox()
        Me.gbPatWunschErfuellt = New System.Windows.Forms.GroupBox()
        Me.cbPatWunschErfuellt = New Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox()
        Me.TabPageassessment = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.UcgkvAssessment = New dradedor.uc_gkvAssessment()
        Me.TabAngehoerige = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.ucangehoerige = New dradedor.uc_angehoerige()
        Me.tabBetreuungsnetz = New Binarymission.WinFormControls.TabControls.BinaryPowerTabPage()
        Me.UcPatientenBetreuung = New dradedor.uc_patientenbetreuung()
        Me.SuspendLayout()
        '
        'Binding sources: the case list is typed, the pick lists are filled in SetBindings
        '
        Me.TblVerordnungsZyklenBindingSource.DataSource = GetType(tblVerordnungsZyklen)
        Me.TblWohnsituationenBindingSource.DataSource = GetType(tblWohnsituationen)
        Me.TblARGEStatusBindingSource.DataSource = GetType(tblARGEStatus)
        Me.TblDiagnoseartenBindingSource.DataSource = GetType(tblDiagnosearten)
        Me.TblPatientenWunschErfuelltBindingSource.DataSource = GetType(tblPatientenWunschErfuellt)
        Me.TblAnswersBindingSourceKongruent.DataSource = GetType(tblAnswers)
        Me.TblAnswersBindingSourceRealisierbar.DataSource = GetType(tblAnswers)
        Me.TblMassnahmenBindingSource.DataSource = GetType(tblMassnahmen)
        Me.TblMitarbeiterBindingSource.DataSource = GetType(tblMitarbeiter)
        Me.TblFallMitarbeiterBindingSource.DataSource = GetType(tblFallMitarbeiter)
        '
        'BNAufnahme
        '
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(40, 23)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorAddNewItem.Text = "Neu"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Neuer Verordnungszyklus"
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        Me.BindingNavigatorDeleteItem.ToolTipText = "Verordnungszyklus löschen"
        Me.LeistungsnachweisToolStripMenuItem.Text = "Leistungsnachweis"
        Me.LNWNeu.Text = "Leistungsnachweis (neu)"
        Me.EvaluationToolStripMenuItem.Text = "Einzelfallevaluation"
        Me.Evaluation2012ToolStripMenuItem.Text = "Evaluation 2012"
        Me.FallstatistikIxritiaToolStripMenuItem.Text = "Fallstatistik"
        Me.TBPrintLeistungsnachweis.Text = "Drucken"
        Me.TBPrintLeistungsnachweis.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeistungsnachweisToolStripMenuItem, Me.LNWNeu, Me.EvaluationToolStripMenuItem, Me.Evaluation2012ToolStripMenuItem, Me.FallstatistikIxritiaToolStripMenuItem})
        Me.BNAufnahme.AddNewItem = Nothing
        Me.BNAufnahme.DeleteItem = Nothing
        Me.BNAufnahme.BindingSource = Me.TblVerordnungsZyklenBindingSource
        Me.BNAufnahme.CountItem = Me.BindingNavigatorCountItem
        Me.BNAufnahme.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BNAufnahme.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BNAufnahme.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BNAufnahme.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BNAufnahme.PositionItem = Me.BindingNavigatorPositionItem
        Me.BNAufnahme.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.TBPrintLeistungsnachweis})
        Me.BNAufnahme.Dock = System.Windows.Forms.DockStyle.Top
        Me.BNAufnahme.Name = "BNAufnahme"
        '
        'gbAufnahmen: the cases of the patient
        '
        Me.VozDatumBeginnDataGridViewTextBoxColumn.DataPropertyName = "vozDatumBeginn"
        Me.VozDatumBeginnDataGridViewTextBoxColumn.HeaderText = "Beginn"
        Me.VozDatumEndeDataGridViewTextBoxColumn.DataPropertyName = "vozDatumEnde"
        Me.VozDatumEndeDataGridViewTextBoxColumn.HeaderText = "Ende"
        Me.VozAbschlussUserDataGridViewTextBoxColumn.DataPropertyName = "vozAbschlussUser"
        Me.VozAbschlussUserDataGridViewTextBoxColumn.HeaderText = "abgeschlossen von"
        Me.TblVerordnungsZyklenDataGridView.AutoGenerateColumns = False
        Me.TblVerordnungsZyklenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VozDatumBeginnDataGridViewTextBoxColumn, Me.VozDatumEndeDataGridViewTextBoxColumn, Me.VozAbschlussUserDataGridViewTextBoxColumn})
        Me.TblVerordnungsZyklenDataGridView.DataSource = Me.TblVerordnungsZyklenBindingSource
        Me.TblVerordnungsZyklenDataGridView.ReadOnly = True
        Me.TblVerordnungsZyklenDataGridView.AllowUserToAddRows = False
        Me.TblVerordnungsZyklenDataGridView.AllowUserToDeleteRows = False
        Me.TblVerordnungsZyklenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblVerordnungsZyklenDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblVerordnungsZyklenDataGridView.Name = "TblVerordnungsZyklenDataGridView"
        Me.gbAufnahmen.Controls.Add(Me.TblVerordnungsZyklenDataGridView)
        Me.gbAufnahmen.Location = New System.Drawing.Point(3, 28)
        Me.gbAufnahmen.Size = New System.Drawing.Size(400, 140)
        Me.gbAufnahmen.Name = "gbAufnahmen"
        Me.gbAufnahmen.Text = "Aufnahmen / Verordnungszyklen"
        '
        'gbFallMitarbeiter: the staff of the case
        '
        Me.dgv_fmi_mitID.DataPropertyName = "fmi_mitID"
        Me.dgv_fmi_mitID.DataSource = Me.TblMitarbeiterBindingSource
        Me.dgv_fmi_mitID.DisplayMember = "TitelZunameVorname"
        Me.dgv_fmi_mitID.ValueMember = "mitid"
        Me.dgv_fmi_mitID.HeaderText = "Mitarbeiter(in)"
        Me.dgv_fmi_mitID.Width = 300
        Me.dgvFallMitarbeiterSort.DataPropertyName = "SortName"
        Me.dgvFallMitarbeiterSort.HeaderText = "Sortierung"
        Me.dgvFallMitarbeiterSort.ReadOnly = True
        Me.dgvFallMitarbeiterSort.Visible = False
        Me.dgvFallMitarbeiter.AutoGenerateColumns = False
        Me.dgvFallMitarbeiter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_fmi_mitID, Me.dgvFallMitarbeiterSort})
        Me.dgvFallMitarbeiter.DataSource = Me.TblFallMitarbeiterBindingSource
        Me.dgvFallMitarbeiter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFallMitarbeiter.Name = "dgvFallMitarbeiter"
        ' Mono: its grid turns the new-row line into a staff row on each click; rows are added with the Neu button there.
        Me.dgvFallMitarbeiter.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.btnFallMitarbeiterNeu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnFallMitarbeiterNeu.Name = "btnFallMitarbeiterNeu"
        Me.btnFallMitarbeiterNeu.Text = "Neu"
        Me.btnFallMitarbeiterNeu.Visible = Not Me.dgvFallMitarbeiter.AllowUserToAddRows
        Me.gbFallMitarbeiter.Controls.Add(Me.dgvFallMitarbeiter)
        Me.gbFallMitarbeiter.Controls.Add(Me.btnFallMitarbeiterNeu)
        Me.gbFallMitarbeiter.Location = New System.Drawing.Point(409, 28)
        Me.gbFallMitarbeiter.Size = New System.Drawing.Size(410, 140)
        Me.gbFallMitarbeiter.Name = "gbFallMitarbeiter"
        Me.gbFallMitarbeiter.Text = "Mitarbeiter im Fall"
        '
        'tabAufnahme
        '
        Me.PatErstkontaktLabel.Text = "Datum:"
        Me.PatErstkontaktLabel.Location = New System.Drawing.Point(6, 22)
        Me.PatErstkontaktLabel.AutoSize = True
        Me.VozDatumBeginnDateTimePicker.Location = New System.Drawing.Point(110, 18)
        Me.VozDatumBeginnDateTimePicker.Size = New System.Drawing.Size(130, 20)
        Me.VozDatumBeginnDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.VozDatumBeginnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozDatumBeginn", True))
        Me.BrbErstKontaktimAmbulant.Text = "ambulant"
        Me.BrbErstKontaktimAmbulant.Location = New System.Drawing.Point(110, 44)
        Me.BrbErstKontaktimAmbulant.AutoSize = True
        Me.BrbErstKontaktimKH.Text = "im Krankenhaus"
        Me.BrbErstKontaktimKH.Location = New System.Drawing.Point(210, 44)
        Me.BrbErstKontaktimKH.AutoSize = True
        Me.BrbErstKontaktimKH.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozIstKH", True))
        Me.gbErstkontakt.Controls.AddRange(New System.Windows.Forms.Control() {Me.PatErstkontaktLabel, Me.VozDatumBeginnDateTimePicker, Me.BrbErstKontaktimAmbulant, Me.BrbErstKontaktimKH})
        Me.gbErstkontakt.Location = New System.Drawing.Point(6, 6)
        Me.gbErstkontakt.Size = New System.Drawing.Size(390, 72)
        Me.gbErstkontakt.Text = "Erstkontakt"
        Me.Pat_mitidLabel.Text = "Mitarbeiter(in):"
        Me.Pat_mitidLabel.Location = New System.Drawing.Point(12, 88)
        Me.Pat_mitidLabel.AutoSize = True
        Me.voz_mitidComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.voz_mitidComboBox.Location = New System.Drawing.Point(116, 84)
        Me.voz_mitidComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Pat_wosIDLabel.Text = "Wohnsituation:"
        Me.Pat_wosIDLabel.Location = New System.Drawing.Point(6, 22)
        Me.Pat_wosIDLabel.AutoSize = True
        Me.Voz_wosIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Voz_wosIDComboBox.DataSource = Me.TblWohnsituationenBindingSource
        Me.Voz_wosIDComboBox.DisplayMember = "wosBezeichnung"
        Me.Voz_wosIDComboBox.ValueMember = "wosID"
        Me.Voz_wosIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerordnungsZyklenBindingSource, "voz_wosID", True))
        Me.Voz_wosIDComboBox.Location = New System.Drawing.Point(110, 19)
        Me.Voz_wosIDComboBox.Size = New System.Drawing.Size(270, 21)
        Me.Label1.Text = "ARGE-Status:"
        Me.Label1.Location = New System.Drawing.Point(6, 49)
        Me.Label1.AutoSize = True
        Me.voz_agsid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.voz_agsid.DataSource = Me.TblARGEStatusBindingSource
        Me.voz_agsid.DisplayMember = "agsname"
        Me.voz_agsid.ValueMember = "agsid"
        Me.voz_agsid.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerordnungsZyklenBindingSource, "voz_agsid", True))
        Me.voz_agsid.Location = New System.Drawing.Point(110, 46)
        Me.voz_agsid.Size = New System.Drawing.Size(270, 21)
        Me.gbSozial.Controls.AddRange(New System.Windows.Forms.Control() {Me.Pat_wosIDLabel, Me.Voz_wosIDComboBox, Me.Label1, Me.voz_agsid})
        Me.gbSozial.Location = New System.Drawing.Point(6, 112)
        Me.gbSozial.Size = New System.Drawing.Size(390, 76)
        Me.gbSozial.Text = "Soziale Situation"
        Me.VozPflegestufeNumericUpDown.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.VozPflegestufeNumericUpDown.Location = New System.Drawing.Point(6, 20)
        Me.VozPflegestufeNumericUpDown.Size = New System.Drawing.Size(50, 20)
        Me.VozPflegestufeNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozPflegestufeBeginn", True))
        Me.vozPflegestufeBeginnBeantragtCheckBox.Text = "beantragt"
        Me.vozPflegestufeBeginnBeantragtCheckBox.Location = New System.Drawing.Point(70, 20)
        Me.vozPflegestufeBeginnBeantragtCheckBox.AutoSize = True
        Me.vozPflegestufeBeginnBeantragtCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozPflegestufeBeginnBeantragt", True))
        Me.gbPflegestufe.Controls.AddRange(New System.Windows.Forms.Control() {Me.VozPflegestufeNumericUpDown, Me.vozPflegestufeBeginnBeantragtCheckBox})
        Me.gbPflegestufe.Location = New System.Drawing.Point(6, 194)
        Me.gbPflegestufe.Size = New System.Drawing.Size(190, 50)
        Me.gbPflegestufe.Text = "Pflegestufe bei Beginn"
        Me.VozPflegeGradBeginnNumericUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.VozPflegeGradBeginnNumericUpDown.Location = New System.Drawing.Point(6, 20)
        Me.VozPflegeGradBeginnNumericUpDown.Size = New System.Drawing.Size(50, 20)
        Me.VozPflegeGradBeginnNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozPflegeGradBeginn", True))
        Me.vozPflegeGradBeginnBeantragtCheckBox.Text = "beantragt"
        Me.vozPflegeGradBeginnBeantragtCheckBox.Location = New System.Drawing.Point(70, 20)
        Me.vozPflegeGradBeginnBeantragtCheckBox.AutoSize = True
        Me.vozPflegeGradBeginnBeantragtCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozPflegeGradBeginnBeantragt", True))
        Me.GbPflegeGrad.Controls.AddRange(New System.Windows.Forms.Control() {Me.VozPflegeGradBeginnNumericUpDown, Me.vozPflegeGradBeginnBeantragtCheckBox})
        Me.GbPflegeGrad.Location = New System.Drawing.Point(206, 194)
        Me.GbPflegeGrad.Size = New System.Drawing.Size(190, 50)
        Me.GbPflegeGrad.Text = "Pflegegrad bei Beginn"
        Me.voz_dgaid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.voz_dgaid.DataSource = Me.TblDiagnoseartenBindingSource
        Me.voz_dgaid.DisplayMember = "dganame"
        Me.voz_dgaid.ValueMember = "dgaid"
        Me.voz_dgaid.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerordnungsZyklenBindingSource, "voz_dgaid", True))
        Me.voz_dgaid.Location = New System.Drawing.Point(6, 19)
        Me.voz_dgaid.Size = New System.Drawing.Size(374, 21)
        Me.gbDiagnoseArten.Controls.Add(Me.voz_dgaid)
        Me.gbDiagnoseArten.Location = New System.Drawing.Point(6, 250)
        Me.gbDiagnoseArten.Size = New System.Drawing.Size(390, 50)
        Me.gbDiagnoseArten.Text = "Diagnoseart"
        Me.ucd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucd.Name = "ucd"
        Me.gpDiagnosen.Controls.Add(Me.ucd)
        Me.gpDiagnosen.Location = New System.Drawing.Point(402, 6)
        Me.gpDiagnosen.Size = New System.Drawing.Size(400, 330)
        Me.gpDiagnosen.Text = "Diagnosen"
        Me.tabAufnahme.Controls.AddRange(New System.Windows.Forms.Control() {Me.gbErstkontakt, Me.Pat_mitidLabel, Me.voz_mitidComboBox, Me.gbSozial, Me.gbPflegestufe, Me.GbPflegeGrad, Me.gbDiagnoseArten, Me.gpDiagnosen})
        Me.tabAufnahme.Name = "tabAufnahme"
        Me.tabAufnahme.Text = "Aufnahme"
        '
        'tabSituation: the patient's wishes and expectations
        '
        Me.cbKeineAngabe.Text = "Patient(in) macht keine Angaben zu Wünschen und Erwartungen"
        Me.cbKeineAngabe.Location = New System.Drawing.Point(6, 6)
        Me.cbKeineAngabe.AutoSize = True
        Me.cbKeineAngabe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozPatientenWunschOhneAngabe", True))
        Me.Label4.Text = "Palliative Rehabilitation"
        Me.Label4.Location = New System.Drawing.Point(6, 22)
        Me.Label4.AutoSize = True
        Me.vozPalliativeRehabilitation.Location = New System.Drawing.Point(250, 20)
        Me.vozPalliativeRehabilitation.Size = New System.Drawing.Size(50, 20)
        Me.vozPalliativeRehabilitation.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozPalliativeRehabilitation", True))
        Me.Label5.Text = "Symptomlinderung"
        Me.Label5.Location = New System.Drawing.Point(6, 48)
        Me.Label5.AutoSize = True
        Me.vozSymptomlinderung.Location = New System.Drawing.Point(250, 46)
        Me.vozSymptomlinderung.Size = New System.Drawing.Size(50, 20)
        Me.vozSymptomlinderung.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozSymptomlinderung", True))
        Me.Label6.Text = "Kein Krankenhaus"
        Me.Label6.Location = New System.Drawing.Point(6, 74)
        Me.Label6.AutoSize = True
        Me.vozKeinKrankenhaus.Location = New System.Drawing.Point(250, 72)
        Me.vozKeinKrankenhaus.Size = New System.Drawing.Size(50, 20)
        Me.vozKeinKrankenhaus.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozKeinKrankenhaus", True))
        Me.Label7.Text = "Keine lebensverlängernden Maßnahmen"
        Me.Label7.Location = New System.Drawing.Point(6, 100)
        Me.Label7.AutoSize = True
        Me.vozKeineLebensverlaengerndenMassnahmen.Location = New System.Drawing.Point(250, 98)
        Me.vozKeineLebensverlaengerndenMassnahmen.Size = New System.Drawing.Size(50, 20)
        Me.vozKeineLebensverlaengerndenMassnahmen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozKeineLebensverlaengerndenMassnahmen", True))
        Me.Label8.Text = "In Ruhe gelassen werden"
        Me.Label8.Location = New System.Drawing.Point(6, 126)
        Me.Label8.AutoSize = True
        Me.vozInRuheGelassenWerden.Location = New System.Drawing.Point(250, 124)
        Me.vozInRuheGelassenWerden.Size = New System.Drawing.Size(50, 20)
        Me.vozInRuheGelassenWerden.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozInRuhegelassenwerden", True))
        Me.Label9.Text = "Selbstbestimmung"
        Me.Label9.Location = New System.Drawing.Point(6, 152)
        Me.Label9.AutoSize = True
        Me.vozSelbstbestimmung.Location = New System.Drawing.Point(250, 150)
        Me.vozSelbstbestimmung.Size = New System.Drawing.Size(50, 20)
        Me.vozSelbstbestimmung.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozSelbstbestimmung", True))
        Me.lblPatientenWunschSonstiges.Text = "Wunsch:"
        Me.lblPatientenWunschSonstiges.Location = New System.Drawing.Point(6, 22)
        Me.lblPatientenWunschSonstiges.AutoSize = True
        Me.PatWunschTextBox.Location = New System.Drawing.Point(60, 19)
        Me.PatWunschTextBox.Size = New System.Drawing.Size(178, 20)
        Me.PatWunschTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerordnungsZyklenBindingSource, "vozPatientenWunsch", True))
        Me.vozPatientenWunschLevel.Location = New System.Drawing.Point(244, 19)
        Me.vozPatientenWunschLevel.Size = New System.Drawing.Size(50, 20)
        Me.vozPatientenWunschLevel.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozPatientenWunschLevel", True))
        Me.gbWunsch.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPatientenWunschSonstiges, Me.PatWunschTextBox, Me.vozPatientenWunschLevel})
        Me.gbWunsch.Location = New System.Drawing.Point(6, 176)
        Me.gbWunsch.Size = New System.Drawing.Size(300, 50)
        Me.gbWunsch.Text = "Sonstiges"
        Me.Label3.Text = "Erwartungen kongruent:"
        Me.Label3.Location = New System.Drawing.Point(6, 238)
        Me.Label3.AutoSize = True
        Me.cbvoz_ansIDErwartungenKongruent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbvoz_ansIDErwartungenKongruent.DataSource = Me.TblAnswersBindingSourceKongruent
        Me.cbvoz_ansIDErwartungenKongruent.DisplayMember = "ansText"
        Me.cbvoz_ansIDErwartungenKongruent.ValueMember = "ansid"
        Me.cbvoz_ansIDErwartungenKongruent.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerordnungsZyklenBindingSource, "voz_ansIDErwartungenKongruent", True))
        Me.cbvoz_ansIDErwartungenKongruent.Location = New System.Drawing.Point(150, 235)
        Me.cbvoz_ansIDErwartungenKongruent.Size = New System.Drawing.Size(150, 21)
        Me.Label2.Text = "Erwartungen realisierbar:"
        Me.Label2.Location = New System.Drawing.Point(6, 265)
        Me.Label2.AutoSize = True
        Me.cbvoz_voz_ansIDErwartungenRealisierbar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbvoz_voz_ansIDErwartungenRealisierbar.DataSource = Me.TblAnswersBindingSourceRealisierbar
        Me.cbvoz_voz_ansIDErwartungenRealisierbar.DisplayMember = "ansText"
        Me.cbvoz_voz_ansIDErwartungenRealisierbar.ValueMember = "ansid"
        Me.cbvoz_voz_ansIDErwartungenRealisierbar.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerordnungsZyklenBindingSource, "voz_ansIDErwartungenRealisierbar", True))
        Me.cbvoz_voz_ansIDErwartungenRealisierbar.Location = New System.Drawing.Point(150, 262)
        Me.cbvoz_voz_ansIDErwartungenRealisierbar.Size = New System.Drawing.Size(150, 21)
        Me.gbAngaben.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.vozPalliativeRehabilitation, Me.Label5, Me.vozSymptomlinderung, Me.Label6, Me.vozKeinKrankenhaus, Me.Label7, Me.vozKeineLebensverlaengerndenMassnahmen, Me.Label8, Me.vozInRuheGelassenWerden, Me.Label9, Me.vozSelbstbestimmung, Me.gbWunsch, Me.Label3, Me.cbvoz_ansIDErwartungenKongruent, Me.Label2, Me.cbvoz_voz_ansIDErwartungenRealisierbar})
        Me.gbAngaben.Location = New System.Drawing.Point(6, 30)
        Me.gbAngaben.Size = New System.Drawing.Size(312, 295)
        Me.gbAngaben.Text = "Wünsche und Erwartungen des Patienten"
        Me.Label11.Text = "Unterstützung Betreuungsnetz"
        Me.Label11.Location = New System.Drawing.Point(6, 22)
        Me.Label11.AutoSize = True
        Me.vozUnterstuetzungBetreuungsnetz.Location = New System.Drawing.Point(220, 20)
        Me.vozUnterstuetzungBetreuungsnetz.Size = New System.Drawing.Size(50, 20)
        Me.vozUnterstuetzungBetreuungsnetz.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozUnterstuetzungBetreuungsnetz", True))
        Me.Label13.Text = "Sicherung der Wohnumgebung"
        Me.Label13.Location = New System.Drawing.Point(6, 48)
        Me.Label13.AutoSize = True
        Me.vozSicherung.Location = New System.Drawing.Point(220, 46)
        Me.vozSicherung.Size = New System.Drawing.Size(50, 20)
        Me.vozSicherung.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozSicherungWohnumgebung", True))
        Me.Label15.Text = "Palliativmedizin / -pflege"
        Me.Label15.Location = New System.Drawing.Point(6, 74)
        Me.Label15.AutoSize = True
        Me.vozPalliativMedPflege.Location = New System.Drawing.Point(220, 72)
        Me.vozPalliativMedPflege.Size = New System.Drawing.Size(50, 20)
        Me.vozPalliativMedPflege.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozPalliativmedizinPflege", True))
        Me.Label16.Text = "Tatsächliche Maßnahme:"
        Me.Label16.Location = New System.Drawing.Point(6, 102)
        Me.Label16.AutoSize = True
        Me.BinaryTextComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BinaryTextComboBox1.DataSource = Me.TblMassnahmenBindingSource
        Me.BinaryTextComboBox1.DisplayMember = "masText"
        Me.BinaryTextComboBox1.ValueMember = "masid"
        Me.BinaryTextComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerordnungsZyklenBindingSource, "voz_masidTatsaechlich", True))
        Me.BinaryTextComboBox1.Location = New System.Drawing.Point(6, 120)
        Me.BinaryTextComboBox1.Size = New System.Drawing.Size(264, 21)
        Me.gbBedarf.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label11, Me.vozUnterstuetzungBetreuungsnetz, Me.Label13, Me.vozSicherung, Me.Label15, Me.vozPalliativMedPflege, Me.Label16, Me.BinaryTextComboBox1})
        Me.gbBedarf.Location = New System.Drawing.Point(324, 30)
        Me.gbBedarf.Size = New System.Drawing.Size(280, 152)
        Me.gbBedarf.Text = "Bedarf"
        Me.tabSituation.Controls.AddRange(New System.Windows.Forms.Control() {Me.cbKeineAngabe, Me.gbAngaben, Me.gbBedarf})
        Me.tabSituation.Name = "tabSituation"
        Me.tabSituation.Text = "Situation"
        '
        'tabEnde: the end of the case
        '
        Me.vozDatumEndeField.ShowCheckBox = True
        Me.vozDatumEndeField.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.vozDatumEndeField.Location = New System.Drawing.Point(6, 19)
        Me.vozDatumEndeField.Size = New System.Drawing.Size(150, 20)
        Me.vozDatumEndeField.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozDatumEnde", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.gbAbschluss.Controls.Add(Me.vozDatumEndeField)
        Me.gbAbschluss.Location = New System.Drawing.Point(6, 6)
        Me.gbAbschluss.Size = New System.Drawing.Size(390, 50)
        Me.gbAbschluss.Text = "Ende der Versorgung"
        Me.rbStablilisierung.Text = "Stabilisierung"
        Me.rbStablilisierung.Location = New System.Drawing.Point(6, 19)
        Me.rbStablilisierung.AutoSize = True
        Me.rbStablilisierung.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozStabilisierung", True))
        Me.rbKausalerTherapieansatz.Text = "Kausaler Therapieansatz"
        Me.rbKausalerTherapieansatz.Location = New System.Drawing.Point(6, 42)
        Me.rbKausalerTherapieansatz.AutoSize = True
        Me.rbKausalerTherapieansatz.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozKausalerTherapieEinsatz", True))
        Me.rbVerlegung.Text = "Verlegung"
        Me.rbVerlegung.Location = New System.Drawing.Point(6, 65)
        Me.rbVerlegung.AutoSize = True
        Me.rbVerlegung.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozVerlegung", True))
        Me.rbVerstorben.Text = "Verstorben"
        Me.rbVerstorben.Location = New System.Drawing.Point(6, 88)
        Me.rbVerstorben.AutoSize = True
        Me.rbVerstorben.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozVerstorben", True))
        Me.rbAblaufVerordnung.Text = "Ablauf der Verordnung"
        Me.rbAblaufVerordnung.Location = New System.Drawing.Point(6, 111)
        Me.rbAblaufVerordnung.AutoSize = True
        Me.rbAblaufVerordnung.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozAblaufVerordnung", True))
        Me.rbKeinSAPVBedarf.Text = "Kein SAPV-Bedarf"
        Me.rbKeinSAPVBedarf.Location = New System.Drawing.Point(6, 134)
        Me.rbKeinSAPVBedarf.AutoSize = True
        Me.rbKeinSAPVBedarf.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozKeinSAPVBedarf", True))
        Me.rbSonstiges.Text = "Sonstiges:"
        Me.rbSonstiges.Location = New System.Drawing.Point(6, 157)
        Me.rbSonstiges.AutoSize = True
        Me.rbSonstiges.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozGrundSonstiges", True))
        Me.vozGrundSonstiges.Location = New System.Drawing.Point(100, 156)
        Me.vozGrundSonstiges.Size = New System.Drawing.Size(280, 20)
        Me.vozGrundSonstiges.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVerordnungsZyklenBindingSource, "vozGrundEndeSonstiges", True))
        Me.gbEndeGrund.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbStablilisierung, Me.rbKausalerTherapieansatz, Me.rbVerlegung, Me.rbVerstorben, Me.rbAblaufVerordnung, Me.rbKeinSAPVBedarf, Me.rbSonstiges, Me.vozGrundSonstiges})
        Me.gbEndeGrund.Location = New System.Drawing.Point(6, 62)
        Me.gbEndeGrund.Size = New System.Drawing.Size(390, 186)
        Me.gbEndeGrund.Text = "Grund für das Ende"
        Me.UpDownPflegeEnde.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UpDownPflegeEnde.Location = New System.Drawing.Point(6, 20)
        Me.UpDownPflegeEnde.Size = New System.Drawing.Size(50, 20)
        Me.UpDownPflegeEnde.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozPflegestufeEnde", True))
        Me.cbPflegeEndeBeantragt.Text = "beantragt"
        Me.cbPflegeEndeBeantragt.Location = New System.Drawing.Point(70, 20)
        Me.cbPflegeEndeBeantragt.AutoSize = True
        Me.cbPflegeEndeBeantragt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozPflegestufeEndeBeantragt", True))
        Me.gbPflegeEnde.Controls.AddRange(New System.Windows.Forms.Control() {Me.UpDownPflegeEnde, Me.cbPflegeEndeBeantragt})
        Me.gbPflegeEnde.Location = New System.Drawing.Point(402, 6)
        Me.gbPflegeEnde.Size = New System.Drawing.Size(190, 50)
        Me.gbPflegeEnde.Text = "Pflegestufe bei Ende"
        Me.UpDownPflegeGradEnde.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.UpDownPflegeGradEnde.Location = New System.Drawing.Point(6, 20)
        Me.UpDownPflegeGradEnde.Size = New System.Drawing.Size(50, 20)
        Me.UpDownPflegeGradEnde.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblVerordnungsZyklenBindingSource, "vozPflegeGradEnde", True))
        Me.cbPflegeGradEndeBeantragt.Text = "beantragt"
        Me.cbPflegeGradEndeBeantragt.Location = New System.Drawing.Point(70, 20)
        Me.cbPflegeGradEndeBeantragt.AutoSize = True
        Me.cbPflegeGradEndeBeantragt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblVerordnungsZyklenBindingSource, "vozPflegeGradEndeBeantragt", True))
        Me.gbPflegeGradEnde.Controls.AddRange(New System.Windows.Forms.Control() {Me.UpDownPflegeGradEnde, Me.cbPflegeGradEndeBeantragt})
        Me.gbPflegeGradEnde.Location = New System.Drawing.Point(402, 62)
        Me.gbPflegeGradEnde.Size = New System.Drawing.Size(190, 50)
        Me.gbPflegeGradEnde.Text = "Pflegegrad bei Ende"
        Me.cbPatWunschErfuellt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPatWunschErfuellt.DataSource = Me.TblPatientenWunschErfuelltBindingSource
        Me.cbPatWunschErfuellt.DisplayMember = "pweText"
        Me.cbPatWunschErfuellt.ValueMember = "pweid"
        Me.cbPatWunschErfuellt.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblVerordnungsZyklenBindingSource, "voz_pweid", True))
        Me.cbPatWunschErfuellt.Location = New System.Drawing.Point(6, 19)
        Me.cbPatWunschErfuellt.Size = New System.Drawing.Size(178, 21)
        Me.gbPatWunschErfuellt.Controls.Add(Me.cbPatWunschErfuellt)
        Me.gbPatWunschErfuellt.Location = New System.Drawing.Point(402, 118)
        Me.gbPatWunschErfuellt.Size = New System.Drawing.Size(190, 50)
        Me.gbPatWunschErfuellt.Text = "Patientenwunsch erfüllt"
        Me.tabEnde.Controls.AddRange(New System.Windows.Forms.Control() {Me.gbAbschluss, Me.gbEndeGrund, Me.gbPflegeEnde, Me.gbPflegeGradEnde, Me.gbPatWunschErfuellt})
        Me.tabEnde.Name = "tabEnde"
        Me.tabEnde.Text = "Abschluss"
        '
        'Assessment, Angehörige, Betreuungsnetz
        '
        Me.UcgkvAssessment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcgkvAssessment.Name = "UcgkvAssessment"
        Me.TabPageassessment.Controls.Add(Me.UcgkvAssessment)
        Me.TabPageassessment.Name = "TabPageassessment"
        Me.TabPageassessment.Text = "Assessment"
        Me.ucangehoerige.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucangehoerige.Name = "ucangehoerige"
        Me.TabAngehoerige.Controls.Add(Me.ucangehoerige)
        Me.TabAngehoerige.Name = "TabAngehoerige"
        Me.TabAngehoerige.Text = "Angehörige"
        Me.UcPatientenBetreuung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcPatientenBetreuung.Name = "UcPatientenBetreuung"
        Me.tabBetreuungsnetz.Controls.Add(Me.UcPatientenBetreuung)
        Me.tabBetreuungsnetz.Name = "tabBetreuungsnetz"
        Me.tabBetreuungsnetz.Text = "Betreuungsnetz"
        '
        'TabStripAufnahme
        '
        Me.TabStripAufnahme.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabAufnahme, Me.tabSituation, Me.tabEnde, Me.TabPageassessment, Me.TabAngehoerige, Me.tabBetreuungsnetz})
        Me.TabStripAufnahme.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabStripAufnahme.Location = New System.Drawing.Point(3, 172)
        Me.TabStripAufnahme.Size = New System.Drawing.Size(816, 380)
        Me.TabStripAufnahme.Name = "TabStripAufnahme"
        '
        'uc_aufnahmen
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabStripAufnahme, Me.gbAufnahmen, Me.gbFallMitarbeiter, Me.BNAufnahme})
        SetNullValues(Me)
        Me.BackColor = System.Drawing.Color.FromArgb(200, 255, 255)
        Me.Name = "uc_aufnahmen"
        Me.Size = New System.Drawing.Size(826, 560)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary> Mono's Binding turns neither a Decimal nor DBNull into a Nullable(Of Integer): each
    ''' binding of this control (not of the user controls on it) writes Nothing for an empty value,
    ''' and an up-down hands its value on as Integer.
    ''' </summary>
    Private Sub SetNullValues(ByVal parent As System.Windows.Forms.Control)
        For Each c As System.Windows.Forms.Control In parent.Controls
            For Each b As System.Windows.Forms.Binding In c.DataBindings
                b.DataSourceNullValue = Nothing
                If TypeOf c Is System.Windows.Forms.NumericUpDown Then
                    b.NullValue = 0D
                    AddHandler b.Parse, AddressOf NumericUpDownValue_Parse
                End If
            Next
            If Not TypeOf c Is System.Windows.Forms.UserControl Then SetNullValues(c)
        Next
    End Sub

    Private Sub NumericUpDownValue_Parse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        e.Value = CInt(e.Value)
    End Sub

End Class
