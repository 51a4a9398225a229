<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_verlauf
    Inherits dradedor.uc_detail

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

    Friend WithEvents TabStripVerlauf As Binarymission.WinFormControls.TabControls.BinaryPowerTabStrip
    Friend WithEvents TabPageVerlaufIntern As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents TabPageBetreuungsnetz As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents TblVerlaufBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents TblVerlaufBindingSource As System.Windows.Forms.BindingSource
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
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblMitarbeiter As System.Windows.Forms.Label
    Friend WithEvents cbLeistung As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents cbMitarbeiter As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents ViwMitabeiterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TblleistungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gbLeistungsbeschreibung As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Zeiten As System.Windows.Forms.GroupBox
    Friend WithEvents VlfDatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbHausbesuch As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents vlfZeitPatientTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents ZeitGesamt As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents vlfZeitSystemischTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents vlfZeitAngehoerigeTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents vlfDatumBisDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents vlfKilometerTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents vlfKommentarTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TblLeistungenBindingSourceGrid As System.Windows.Forms.BindingSource
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents vlfFahrtZeitextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TabPageAngeoerige As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents ucAngehoerige As dradedor.uc_angehoerige
    Friend WithEvents TblVerordnungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViwLeistungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ucpatientenbetreuung As uc_patientenbetreuung
    Friend WithEvents TabPageExterneLeistungen As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents UcExterneLeistungen As dradedor.uc_externeLeistungen
    Friend WithEvents cbIstRufbereitschaft As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents LeistungsberichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeistungenInRufbereitschaftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbaPageVitalDaten As Binarymission.WinFormControls.TabControls.BinaryPowerTabPage
    Friend WithEvents TSBBesprechungsAssistent As System.Windows.Forms.ToolStripButton
    Friend WithEvents UcMedidata As Uc_Medidata
    Friend WithEvents TCLeistungen As System.Windows.Forms.TabControl
    Friend WithEvents TabPageLeistungen As System.Windows.Forms.TabPage
    Friend WithEvents dgvVerlauf As System.Windows.Forms.DataGridView
    Friend WithEvents dgvmitname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lstBezeichnung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlfIstRufBereitschaft As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents vlfDatumVon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlfDatumBis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlfZeitPatient As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlfZeitAngehoerige As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlfZeitSystemisch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pbTabPage1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageTeilnehmer As System.Windows.Forms.TabPage
    Friend WithEvents pbTabpage2 As System.Windows.Forms.PictureBox
    Friend WithEvents dgvTeilnehmer As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStripdgvVerlauf As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSGruppeAnlegen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSGruppeAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripdgvTeilnehmer As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSTeilnehmerHerausnehmen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSTitelÄndern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UcRTFTextBoxBeschreibung As ucRTFTextBox
    Friend WithEvents LblSuchbegriff As System.Windows.Forms.Label
    Friend WithEvents TextBoxSuchbegriff As System.Windows.Forms.TextBox
    Friend WithEvents lblLeistungenFilternBis As System.Windows.Forms.Label
    Friend WithEvents DatumFilterBis As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnFilter As System.Windows.Forms.Button
End Class
