Partial Class fmain
    Inherits MonoForm ' Mono: closes as on .NET, see MonoForm

    Friend WithEvents KrisensituationenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bpabMedikationen As Binarymission.WinFormControls.NavigationControls.BinaryPanelBarButton
    Friend WithEvents bpaMedikationen As Binarymission.WinFormControls.NavigationControls.BinaryPanelBarButton
    Friend WithEvents bpabMedikationnen As Binarymission.WinFormControls.NavigationControls.BinaryPanelBarButton
    Friend WithEvents TimerMedikation As System.Windows.Forms.Timer
    Friend WithEvents tsmlPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ListeAktiverPatientenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatensicherungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStripBottom As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabelLeft As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ParameterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminaccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonPhone As System.Windows.Forms.ToolStripButton
    Friend WithEvents TelefonatSchnellerfassungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineLeitfadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinzelfallevaluationStapelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinzelfallevaluationStapelToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatistikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerordnendeInstanzenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoteListeLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EthischeHintergründeReligionen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Laender As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatistikQUATALINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SFDAblageStatistik As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OFDAblageStatistik As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RufbereitschaftslisteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientenInExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VeranstaltungenPlanenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextbausteineArztbriefeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArztbriefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KrankenkassenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZugangsartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents scMainLeft As System.Windows.Forms.SplitContainer
    Friend WithEvents cmdButtonPatienten As System.Windows.Forms.Button
    Friend WithEvents cmdButtonVerordnungen As System.Windows.Forms.Button
    Friend WithEvents cmdAktuell As System.Windows.Forms.Button
    Friend WithEvents cmdButtonMedikationen As System.Windows.Forms.Button
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
End Class
