Partial Class uc_aufnahmen
    Inherits uc_detail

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
    Friend WithEvents TblMitarbeiterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblFallMitarbeiterBindingSource As System.Windows.Forms.BindingSource
End Class
