<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_krankenkasse
    Inherits uc_detail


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
        Me.components = New System.ComponentModel.Container
        Dim FdiArztNrLabel As System.Windows.Forms.Label
        Dim FdiBetriebsstaettenNrLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim GkvNameLabel As System.Windows.Forms.Label
        Dim GkvStrasseLabel As System.Windows.Forms.Label
        Dim GkvPLZLabel As System.Windows.Forms.Label
        Dim GkvEmailLabel As System.Windows.Forms.Label
        Dim GkvURLLabel As System.Windows.Forms.Label
        Dim GkvTelefonLabel As System.Windows.Forms.Label
        Dim GkvFaxLabel As System.Windows.Forms.Label
        Dim GkvFaxASPLabel As System.Windows.Forms.Label
        Dim GkvTelefonASPLabel As System.Windows.Forms.Label
        Dim GkvNameASPLabel As System.Windows.Forms.Label
        Dim GkvEmailASPLabel As System.Windows.Forms.Label
        Me.gbFachdienstDetails = New System.Windows.Forms.GroupBox
        Me.FdiArztNrTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.FdiBetriebsstaettenNrTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.FdiaktivCheckBox = New System.Windows.Forms.CheckBox
        Me.gbFachDienstKommentar = New System.Windows.Forms.GroupBox
        Me.FdiKommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.UcPersonSmall = New dradedor.uc_person_small
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.TextBox2 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox3 = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.Uc_person_small1 = New dradedor.uc_person_small
        Me.gbAdresse = New System.Windows.Forms.GroupBox
        Me.bcbgkvAktiv = New Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
        Me.TblKrankenkassenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GkvFaxTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvURLLinkLabel = New System.Windows.Forms.LinkLabel
        Me.GkvTelefonTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvURLTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvEmailLinkLabel = New System.Windows.Forms.LinkLabel
        Me.GkvEmailTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvOrtTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvPLZTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvStrasseTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvNameTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbKK = New System.Windows.Forms.GroupBox
        Me.GkvBetriebsNummerTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbBemerkungen = New System.Windows.Forms.GroupBox
        Me.GkvKommentarTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.gbASP = New System.Windows.Forms.GroupBox
        Me.GkvEmailASPLinkLabel = New System.Windows.Forms.LinkLabel
        Me.GkvEmailASPTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvFaxASPTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvTelefonASPTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        Me.GkvNameASPTextBox = New Binarymission.WinFormControls.TextControls.BinaryExtendedText
        FdiArztNrLabel = New System.Windows.Forms.Label
        FdiBetriebsstaettenNrLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        GkvNameLabel = New System.Windows.Forms.Label
        GkvStrasseLabel = New System.Windows.Forms.Label
        GkvPLZLabel = New System.Windows.Forms.Label
        GkvEmailLabel = New System.Windows.Forms.Label
        GkvURLLabel = New System.Windows.Forms.Label
        GkvTelefonLabel = New System.Windows.Forms.Label
        GkvFaxLabel = New System.Windows.Forms.Label
        GkvFaxASPLabel = New System.Windows.Forms.Label
        GkvTelefonASPLabel = New System.Windows.Forms.Label
        GkvNameASPLabel = New System.Windows.Forms.Label
        GkvEmailASPLabel = New System.Windows.Forms.Label
        Me.gbFachdienstDetails.SuspendLayout()
        Me.gbFachDienstKommentar.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbAdresse.SuspendLayout()
        CType(Me.TblKrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKK.SuspendLayout()
        Me.gbBemerkungen.SuspendLayout()
        Me.gbASP.SuspendLayout()
        Me.SuspendLayout()
        '
        'FdiArztNrLabel
        '
        FdiArztNrLabel.AutoSize = True
        FdiArztNrLabel.Location = New System.Drawing.Point(14, 75)
        FdiArztNrLabel.Name = "FdiArztNrLabel"
        FdiArztNrLabel.Size = New System.Drawing.Size(42, 13)
        FdiArztNrLabel.TabIndex = 4
        FdiArztNrLabel.Text = "Arzt-Nr:"
        '
        'FdiBetriebsstaettenNrLabel
        '
        FdiBetriebsstaettenNrLabel.AutoSize = True
        FdiBetriebsstaettenNrLabel.Location = New System.Drawing.Point(14, 52)
        FdiBetriebsstaettenNrLabel.Name = "FdiBetriebsstaettenNrLabel"
        FdiBetriebsstaettenNrLabel.Size = New System.Drawing.Size(94, 13)
        FdiBetriebsstaettenNrLabel.TabIndex = 3
        FdiBetriebsstaettenNrLabel.Text = "Betriebsstätten-Nr:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(14, 75)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(42, 13)
        Label1.TabIndex = 4
        Label1.Text = "Arzt-Nr:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(14, 52)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(94, 13)
        Label2.TabIndex = 3
        Label2.Text = "Betriebsstätten-Nr:"
        '
        'GkvNameLabel
        '
        GkvNameLabel.AutoSize = True
        GkvNameLabel.Location = New System.Drawing.Point(12, 20)
        GkvNameLabel.Name = "GkvNameLabel"
        GkvNameLabel.Size = New System.Drawing.Size(38, 13)
        GkvNameLabel.TabIndex = 0
        GkvNameLabel.Text = "Name:"
        '
        'GkvStrasseLabel
        '
        GkvStrasseLabel.AutoSize = True
        GkvStrasseLabel.Location = New System.Drawing.Point(12, 60)
        GkvStrasseLabel.Name = "GkvStrasseLabel"
        GkvStrasseLabel.Size = New System.Drawing.Size(41, 13)
        GkvStrasseLabel.TabIndex = 2
        GkvStrasseLabel.Text = "Straße:"
        '
        'GkvPLZLabel
        '
        GkvPLZLabel.AutoSize = True
        GkvPLZLabel.Location = New System.Drawing.Point(12, 82)
        GkvPLZLabel.Name = "GkvPLZLabel"
        GkvPLZLabel.Size = New System.Drawing.Size(55, 13)
        GkvPLZLabel.TabIndex = 4
        GkvPLZLabel.Text = "PLZ / Ort:"
        '
        'GkvEmailLabel
        '
        GkvEmailLabel.AutoSize = True
        GkvEmailLabel.Location = New System.Drawing.Point(12, 145)
        GkvEmailLabel.Name = "GkvEmailLabel"
        GkvEmailLabel.Size = New System.Drawing.Size(35, 13)
        GkvEmailLabel.TabIndex = 7
        GkvEmailLabel.Text = "Email:"
        '
        'GkvURLLabel
        '
        GkvURLLabel.AutoSize = True
        GkvURLLabel.Location = New System.Drawing.Point(12, 166)
        GkvURLLabel.Name = "GkvURLLabel"
        GkvURLLabel.Size = New System.Drawing.Size(60, 13)
        GkvURLLabel.TabIndex = 10
        GkvURLLabel.Text = "homepage:"
        '
        'GkvTelefonLabel
        '
        GkvTelefonLabel.AutoSize = True
        GkvTelefonLabel.Location = New System.Drawing.Point(12, 103)
        GkvTelefonLabel.Name = "GkvTelefonLabel"
        GkvTelefonLabel.Size = New System.Drawing.Size(46, 13)
        GkvTelefonLabel.TabIndex = 12
        GkvTelefonLabel.Text = "Telefon:"
        '
        'GkvFaxLabel
        '
        GkvFaxLabel.AutoSize = True
        GkvFaxLabel.Location = New System.Drawing.Point(12, 124)
        GkvFaxLabel.Name = "GkvFaxLabel"
        GkvFaxLabel.Size = New System.Drawing.Size(27, 13)
        GkvFaxLabel.TabIndex = 15
        GkvFaxLabel.Text = "Fax:"
        '
        'GkvFaxASPLabel
        '
        GkvFaxASPLabel.AutoSize = True
        GkvFaxASPLabel.Location = New System.Drawing.Point(12, 62)
        GkvFaxASPLabel.Name = "GkvFaxASPLabel"
        GkvFaxASPLabel.Size = New System.Drawing.Size(27, 13)
        GkvFaxASPLabel.TabIndex = 12
        GkvFaxASPLabel.Text = "Fax:"
        '
        'GkvTelefonASPLabel
        '
        GkvTelefonASPLabel.AutoSize = True
        GkvTelefonASPLabel.Location = New System.Drawing.Point(12, 43)
        GkvTelefonASPLabel.Name = "GkvTelefonASPLabel"
        GkvTelefonASPLabel.Size = New System.Drawing.Size(46, 13)
        GkvTelefonASPLabel.TabIndex = 10
        GkvTelefonASPLabel.Text = "Telefon:"
        '
        'GkvNameASPLabel
        '
        GkvNameASPLabel.AutoSize = True
        GkvNameASPLabel.Location = New System.Drawing.Point(12, 20)
        GkvNameASPLabel.Name = "GkvNameASPLabel"
        GkvNameASPLabel.Size = New System.Drawing.Size(38, 13)
        GkvNameASPLabel.TabIndex = 8
        GkvNameASPLabel.Text = "Name:"
        '
        'GkvEmailASPLabel
        '
        GkvEmailASPLabel.AutoSize = True
        GkvEmailASPLabel.Location = New System.Drawing.Point(12, 85)
        GkvEmailASPLabel.Name = "GkvEmailASPLabel"
        GkvEmailASPLabel.Size = New System.Drawing.Size(35, 13)
        GkvEmailASPLabel.TabIndex = 13
        GkvEmailASPLabel.Text = "Email:"
        '
        'gbFachdienstDetails
        '
        Me.gbFachdienstDetails.Controls.Add(FdiArztNrLabel)
        Me.gbFachdienstDetails.Controls.Add(Me.FdiArztNrTextBox)
        Me.gbFachdienstDetails.Controls.Add(FdiBetriebsstaettenNrLabel)
        Me.gbFachdienstDetails.Controls.Add(Me.FdiBetriebsstaettenNrTextBox)
        Me.gbFachdienstDetails.Controls.Add(Me.FdiaktivCheckBox)
        Me.gbFachdienstDetails.Location = New System.Drawing.Point(6, 181)
        Me.gbFachdienstDetails.Name = "gbFachdienstDetails"
        Me.gbFachdienstDetails.Size = New System.Drawing.Size(447, 235)
        Me.gbFachdienstDetails.TabIndex = 2
        Me.gbFachdienstDetails.TabStop = False
        Me.gbFachdienstDetails.Text = "Fachdienst-Details"
        '
        'FdiArztNrTextBox
        '
        Me.FdiArztNrTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.FdiArztNrTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.FdiArztNrTextBox.DotBorderDepth = 4
        Me.FdiArztNrTextBox.DotBorderGap = 5
        Me.FdiArztNrTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.FdiArztNrTextBox.ExtendedState = True
        Me.FdiArztNrTextBox.Location = New System.Drawing.Point(128, 72)
        Me.FdiArztNrTextBox.Name = "FdiArztNrTextBox"
        Me.FdiArztNrTextBox.ShowBorderAlways = True
        Me.FdiArztNrTextBox.Size = New System.Drawing.Size(250, 20)
        Me.FdiArztNrTextBox.TabIndex = 5
        Me.FdiArztNrTextBox.UseEnhancedPasswordChar = False
        '
        'FdiBetriebsstaettenNrTextBox
        '
        Me.FdiBetriebsstaettenNrTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.FdiBetriebsstaettenNrTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.FdiBetriebsstaettenNrTextBox.DotBorderDepth = 4
        Me.FdiBetriebsstaettenNrTextBox.DotBorderGap = 5
        Me.FdiBetriebsstaettenNrTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.FdiBetriebsstaettenNrTextBox.ExtendedState = True
        Me.FdiBetriebsstaettenNrTextBox.Location = New System.Drawing.Point(128, 49)
        Me.FdiBetriebsstaettenNrTextBox.Name = "FdiBetriebsstaettenNrTextBox"
        Me.FdiBetriebsstaettenNrTextBox.ShowBorderAlways = True
        Me.FdiBetriebsstaettenNrTextBox.Size = New System.Drawing.Size(250, 20)
        Me.FdiBetriebsstaettenNrTextBox.TabIndex = 4
        Me.FdiBetriebsstaettenNrTextBox.UseEnhancedPasswordChar = False
        '
        'FdiaktivCheckBox
        '
        Me.FdiaktivCheckBox.Location = New System.Drawing.Point(17, 19)
        Me.FdiaktivCheckBox.Name = "FdiaktivCheckBox"
        Me.FdiaktivCheckBox.Size = New System.Drawing.Size(170, 24)
        Me.FdiaktivCheckBox.TabIndex = 3
        Me.FdiaktivCheckBox.Text = "Fachdienst aktiv"
        Me.FdiaktivCheckBox.UseVisualStyleBackColor = True
        '
        'gbFachDienstKommentar
        '
        Me.gbFachDienstKommentar.BackColor = System.Drawing.SystemColors.Control
        Me.gbFachDienstKommentar.Controls.Add(Me.FdiKommentarTextBox)
        Me.gbFachDienstKommentar.Location = New System.Drawing.Point(472, 9)
        Me.gbFachDienstKommentar.Name = "gbFachDienstKommentar"
        Me.gbFachDienstKommentar.Size = New System.Drawing.Size(467, 407)
        Me.gbFachDienstKommentar.TabIndex = 1
        Me.gbFachDienstKommentar.TabStop = False
        Me.gbFachDienstKommentar.Text = "Bemerkungen"
        '
        'FdiKommentarTextBox
        '
        Me.FdiKommentarTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.FdiKommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.FdiKommentarTextBox.DotBorderDepth = 4
        Me.FdiKommentarTextBox.DotBorderGap = 5
        Me.FdiKommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.FdiKommentarTextBox.ExtendedState = True
        Me.FdiKommentarTextBox.Location = New System.Drawing.Point(9, 32)
        Me.FdiKommentarTextBox.Multiline = True
        Me.FdiKommentarTextBox.Name = "FdiKommentarTextBox"
        Me.FdiKommentarTextBox.ShowBorderAlways = True
        Me.FdiKommentarTextBox.Size = New System.Drawing.Size(438, 369)
        Me.FdiKommentarTextBox.TabIndex = 1
        Me.FdiKommentarTextBox.UseEnhancedPasswordChar = False
        '
        'UcPersonSmall
        '
        Me.UcPersonSmall.AllowAddAddress = True
        Me.UcPersonSmall.BackColor = System.Drawing.SystemColors.Control
        Me.UcPersonSmall.fdiid = 0
        Me.UcPersonSmall.GroupBoxTitel = "Adresse"
        Me.UcPersonSmall.InfoOnly = False
        Me.UcPersonSmall.IstFachdienst = False
        Me.UcPersonSmall.Location = New System.Drawing.Point(6, 6)
        Me.UcPersonSmall.Name = "UcPersonSmall"
        Me.UcPersonSmall.perid = 0
        Me.UcPersonSmall.Person = Nothing
        Me.UcPersonSmall.Size = New System.Drawing.Size(460, 169)
        Me.UcPersonSmall.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 181)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(447, 235)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fachdienst-Details"
        '
        'TextBox1
        '
        Me.TextBox1.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBox1.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.TextBox1.DotBorderDepth = 4
        Me.TextBox1.DotBorderGap = 5
        Me.TextBox1.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.TextBox1.ExtendedState = True
        Me.TextBox1.Location = New System.Drawing.Point(128, 72)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ShowBorderAlways = True
        Me.TextBox1.Size = New System.Drawing.Size(250, 20)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.UseEnhancedPasswordChar = False
        '
        'TextBox2
        '
        Me.TextBox2.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBox2.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.TextBox2.DotBorderDepth = 4
        Me.TextBox2.DotBorderGap = 5
        Me.TextBox2.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.TextBox2.ExtendedState = True
        Me.TextBox2.Location = New System.Drawing.Point(128, 49)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ShowBorderAlways = True
        Me.TextBox2.Size = New System.Drawing.Size(250, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.UseEnhancedPasswordChar = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(17, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(170, 24)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Fachdienst aktiv"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(472, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(467, 407)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bemerkungen"
        '
        'TextBox3
        '
        Me.TextBox3.BorderColor = System.Drawing.SystemColors.Highlight
        Me.TextBox3.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.ControlDark
        Me.TextBox3.DotBorderDepth = 4
        Me.TextBox3.DotBorderGap = 5
        Me.TextBox3.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.TextBox3.ExtendedState = True
        Me.TextBox3.Location = New System.Drawing.Point(9, 32)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ShowBorderAlways = True
        Me.TextBox3.Size = New System.Drawing.Size(438, 369)
        Me.TextBox3.TabIndex = 1
        Me.TextBox3.UseEnhancedPasswordChar = False
        '
        'Uc_person_small1
        '
        Me.Uc_person_small1.AllowAddAddress = True
        Me.Uc_person_small1.BackColor = System.Drawing.SystemColors.Control
        Me.Uc_person_small1.fdiid = 0
        Me.Uc_person_small1.GroupBoxTitel = "Adresse"
        Me.Uc_person_small1.InfoOnly = False
        Me.Uc_person_small1.IstFachdienst = False
        Me.Uc_person_small1.Location = New System.Drawing.Point(6, 6)
        Me.Uc_person_small1.Name = "Uc_person_small1"
        Me.Uc_person_small1.perid = 0
        Me.Uc_person_small1.Person = Nothing
        Me.Uc_person_small1.Size = New System.Drawing.Size(460, 169)
        Me.Uc_person_small1.TabIndex = 0
        '
        'gbAdresse
        '
        Me.gbAdresse.Controls.Add(Me.bcbgkvAktiv)
        Me.gbAdresse.Controls.Add(GkvFaxLabel)
        Me.gbAdresse.Controls.Add(Me.GkvFaxTextBox)
        Me.gbAdresse.Controls.Add(Me.GkvURLLinkLabel)
        Me.gbAdresse.Controls.Add(GkvTelefonLabel)
        Me.gbAdresse.Controls.Add(Me.GkvTelefonTextBox)
        Me.gbAdresse.Controls.Add(GkvURLLabel)
        Me.gbAdresse.Controls.Add(Me.GkvURLTextBox)
        Me.gbAdresse.Controls.Add(Me.GkvEmailLinkLabel)
        Me.gbAdresse.Controls.Add(GkvEmailLabel)
        Me.gbAdresse.Controls.Add(Me.GkvEmailTextBox)
        Me.gbAdresse.Controls.Add(Me.GkvOrtTextBox)
        Me.gbAdresse.Controls.Add(GkvPLZLabel)
        Me.gbAdresse.Controls.Add(Me.GkvPLZTextBox)
        Me.gbAdresse.Controls.Add(GkvStrasseLabel)
        Me.gbAdresse.Controls.Add(Me.GkvStrasseTextBox)
        Me.gbAdresse.Controls.Add(GkvNameLabel)
        Me.gbAdresse.Controls.Add(Me.GkvNameTextBox)
        Me.gbAdresse.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbAdresse.Location = New System.Drawing.Point(12, 17)
        Me.gbAdresse.Name = "gbAdresse"
        Me.gbAdresse.Size = New System.Drawing.Size(436, 245)
        Me.gbAdresse.TabIndex = 0
        Me.gbAdresse.TabStop = False
        Me.gbAdresse.Text = "Adresse"
        '
        'bcbgkvAktiv
        '
        Me.bcbgkvAktiv.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bcbgkvAktiv.CustomBackColor = System.Drawing.SystemColors.Window
        Me.bcbgkvAktiv.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblKrankenkassenBindingSource, "gkvaktiv", True))
        Me.bcbgkvAktiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcbgkvAktiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcbgkvAktiv.Location = New System.Drawing.Point(15, 212)
        Me.bcbgkvAktiv.Margin = New System.Windows.Forms.Padding(0)
        Me.bcbgkvAktiv.Name = "bcbgkvAktiv"
        Me.bcbgkvAktiv.NormalControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbgkvAktiv.OnFocusControlColor = System.Drawing.SystemColors.Highlight
        Me.bcbgkvAktiv.Size = New System.Drawing.Size(97, 18)
        Me.bcbgkvAktiv.TabIndex = 18
        Me.bcbgkvAktiv.Text = "aktiv"
        Me.bcbgkvAktiv.UseVisualStyleBackColor = True
        '
        'TblKrankenkassenBindingSource
        '
        Me.TblKrankenkassenBindingSource.DataSource = GetType(dradedor.tblKrankenkassen)
        '
        'GkvFaxTextBox
        '
        Me.GkvFaxTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvFaxTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvFaxTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvFaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvFax", True))
        Me.GkvFaxTextBox.DotBorderDepth = 4
        Me.GkvFaxTextBox.DotBorderGap = 5
        Me.GkvFaxTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvFaxTextBox.ExtendedState = True
        Me.GkvFaxTextBox.Location = New System.Drawing.Point(99, 122)
        Me.GkvFaxTextBox.Name = "GkvFaxTextBox"
        Me.GkvFaxTextBox.ShowBorderAlways = True
        Me.GkvFaxTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvFaxTextBox.TabIndex = 16
        Me.GkvFaxTextBox.UseEnhancedPasswordChar = False
        '
        'GkvURLLinkLabel
        '
        Me.GkvURLLinkLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvURL", True))
        Me.GkvURLLinkLabel.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GkvURLLinkLabel.Location = New System.Drawing.Point(225, 190)
        Me.GkvURLLinkLabel.Name = "GkvURLLinkLabel"
        Me.GkvURLLinkLabel.Size = New System.Drawing.Size(191, 23)
        Me.GkvURLLinkLabel.TabIndex = 15
        Me.GkvURLLinkLabel.TabStop = True
        Me.GkvURLLinkLabel.Text = "zur Homepage"
        Me.GkvURLLinkLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GkvTelefonTextBox
        '
        Me.GkvTelefonTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvTelefonTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvTelefonTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvTelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvTelefon", True))
        Me.GkvTelefonTextBox.DotBorderDepth = 4
        Me.GkvTelefonTextBox.DotBorderGap = 5
        Me.GkvTelefonTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvTelefonTextBox.ExtendedState = True
        Me.GkvTelefonTextBox.Location = New System.Drawing.Point(99, 101)
        Me.GkvTelefonTextBox.Name = "GkvTelefonTextBox"
        Me.GkvTelefonTextBox.ShowBorderAlways = True
        Me.GkvTelefonTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvTelefonTextBox.TabIndex = 13
        Me.GkvTelefonTextBox.UseEnhancedPasswordChar = False
        '
        'GkvURLTextBox
        '
        Me.GkvURLTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvURLTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvURLTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvURLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvURL", True))
        Me.GkvURLTextBox.DotBorderDepth = 4
        Me.GkvURLTextBox.DotBorderGap = 5
        Me.GkvURLTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvURLTextBox.ExtendedState = True
        Me.GkvURLTextBox.Location = New System.Drawing.Point(99, 164)
        Me.GkvURLTextBox.Name = "GkvURLTextBox"
        Me.GkvURLTextBox.ShowBorderAlways = True
        Me.GkvURLTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvURLTextBox.TabIndex = 11
        Me.GkvURLTextBox.UseEnhancedPasswordChar = False
        '
        'GkvEmailLinkLabel
        '
        Me.GkvEmailLinkLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvEmail", True))
        Me.GkvEmailLinkLabel.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GkvEmailLinkLabel.Location = New System.Drawing.Point(96, 189)
        Me.GkvEmailLinkLabel.Name = "GkvEmailLinkLabel"
        Me.GkvEmailLinkLabel.Size = New System.Drawing.Size(123, 23)
        Me.GkvEmailLinkLabel.TabIndex = 10
        Me.GkvEmailLinkLabel.TabStop = True
        Me.GkvEmailLinkLabel.Text = "Email an Kasse"
        '
        'GkvEmailTextBox
        '
        Me.GkvEmailTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvEmailTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvEmailTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvEmail", True))
        Me.GkvEmailTextBox.DotBorderDepth = 4
        Me.GkvEmailTextBox.DotBorderGap = 5
        Me.GkvEmailTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvEmailTextBox.ExtendedState = True
        Me.GkvEmailTextBox.Location = New System.Drawing.Point(99, 143)
        Me.GkvEmailTextBox.Name = "GkvEmailTextBox"
        Me.GkvEmailTextBox.ShowBorderAlways = True
        Me.GkvEmailTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvEmailTextBox.TabIndex = 8
        Me.GkvEmailTextBox.UseEnhancedPasswordChar = False
        '
        'GkvOrtTextBox
        '
        Me.GkvOrtTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvOrtTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvOrtTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvOrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvOrt", True))
        Me.GkvOrtTextBox.DotBorderDepth = 4
        Me.GkvOrtTextBox.DotBorderGap = 5
        Me.GkvOrtTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvOrtTextBox.ExtendedState = True
        Me.GkvOrtTextBox.Location = New System.Drawing.Point(153, 80)
        Me.GkvOrtTextBox.Name = "GkvOrtTextBox"
        Me.GkvOrtTextBox.ShowBorderAlways = True
        Me.GkvOrtTextBox.Size = New System.Drawing.Size(263, 20)
        Me.GkvOrtTextBox.TabIndex = 3
        Me.GkvOrtTextBox.UseEnhancedPasswordChar = False
        '
        'GkvPLZTextBox
        '
        Me.GkvPLZTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvPLZTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvPLZTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvPLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvPLZ", True))
        Me.GkvPLZTextBox.DotBorderDepth = 4
        Me.GkvPLZTextBox.DotBorderGap = 5
        Me.GkvPLZTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvPLZTextBox.ExtendedState = True
        Me.GkvPLZTextBox.Location = New System.Drawing.Point(99, 80)
        Me.GkvPLZTextBox.MaxLength = 5
        Me.GkvPLZTextBox.Name = "GkvPLZTextBox"
        Me.GkvPLZTextBox.ShowBorderAlways = True
        Me.GkvPLZTextBox.Size = New System.Drawing.Size(53, 20)
        Me.GkvPLZTextBox.TabIndex = 2
        Me.GkvPLZTextBox.UseEnhancedPasswordChar = False
        '
        'GkvStrasseTextBox
        '
        Me.GkvStrasseTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvStrasseTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvStrasseTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvStrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvStrasse", True))
        Me.GkvStrasseTextBox.DotBorderDepth = 4
        Me.GkvStrasseTextBox.DotBorderGap = 5
        Me.GkvStrasseTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvStrasseTextBox.ExtendedState = True
        Me.GkvStrasseTextBox.Location = New System.Drawing.Point(99, 59)
        Me.GkvStrasseTextBox.Name = "GkvStrasseTextBox"
        Me.GkvStrasseTextBox.ShowBorderAlways = True
        Me.GkvStrasseTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvStrasseTextBox.TabIndex = 1
        Me.GkvStrasseTextBox.UseEnhancedPasswordChar = False
        '
        'GkvNameTextBox
        '
        Me.GkvNameTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvNameTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvNameTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvName", True))
        Me.GkvNameTextBox.DotBorderDepth = 4
        Me.GkvNameTextBox.DotBorderGap = 5
        Me.GkvNameTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvNameTextBox.ExtendedState = True
        Me.GkvNameTextBox.Location = New System.Drawing.Point(99, 19)
        Me.GkvNameTextBox.Multiline = True
        Me.GkvNameTextBox.Name = "GkvNameTextBox"
        Me.GkvNameTextBox.ShowBorderAlways = True
        Me.GkvNameTextBox.Size = New System.Drawing.Size(317, 39)
        Me.GkvNameTextBox.TabIndex = 0
        Me.GkvNameTextBox.UseEnhancedPasswordChar = False
        '
        'gbKK
        '
        Me.gbKK.Controls.Add(Me.GkvBetriebsNummerTextBox)
        Me.gbKK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbKK.Location = New System.Drawing.Point(12, 268)
        Me.gbKK.Name = "gbKK"
        Me.gbKK.Size = New System.Drawing.Size(436, 45)
        Me.gbKK.TabIndex = 1
        Me.gbKK.TabStop = False
        Me.gbKK.Text = "Betriebsnummer"
        '
        'GkvBetriebsNummerTextBox
        '
        Me.GkvBetriebsNummerTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvBetriebsNummerTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvBetriebsNummerTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvBetriebsNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvBetriebsNummer", True))
        Me.GkvBetriebsNummerTextBox.DotBorderDepth = 4
        Me.GkvBetriebsNummerTextBox.DotBorderGap = 5
        Me.GkvBetriebsNummerTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvBetriebsNummerTextBox.ExtendedState = True
        Me.GkvBetriebsNummerTextBox.Location = New System.Drawing.Point(15, 19)
        Me.GkvBetriebsNummerTextBox.Name = "GkvBetriebsNummerTextBox"
        Me.GkvBetriebsNummerTextBox.ShowBorderAlways = True
        Me.GkvBetriebsNummerTextBox.Size = New System.Drawing.Size(401, 20)
        Me.GkvBetriebsNummerTextBox.TabIndex = 1
        Me.GkvBetriebsNummerTextBox.UseEnhancedPasswordChar = False
        '
        'gbBemerkungen
        '
        Me.gbBemerkungen.Controls.Add(Me.GkvKommentarTextBox)
        Me.gbBemerkungen.Location = New System.Drawing.Point(478, 17)
        Me.gbBemerkungen.Name = "gbBemerkungen"
        Me.gbBemerkungen.Size = New System.Drawing.Size(449, 428)
        Me.gbBemerkungen.TabIndex = 2
        Me.gbBemerkungen.TabStop = False
        Me.gbBemerkungen.Text = "Bemerkungen"
        '
        'GkvKommentarTextBox
        '
        Me.GkvKommentarTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvKommentarTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvKommentarTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvKommentarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvKommentar", True))
        Me.GkvKommentarTextBox.DotBorderDepth = 4
        Me.GkvKommentarTextBox.DotBorderGap = 5
        Me.GkvKommentarTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvKommentarTextBox.ExtendedState = True
        Me.GkvKommentarTextBox.Location = New System.Drawing.Point(6, 20)
        Me.GkvKommentarTextBox.Multiline = True
        Me.GkvKommentarTextBox.Name = "GkvKommentarTextBox"
        Me.GkvKommentarTextBox.ShowBorderAlways = True
        Me.GkvKommentarTextBox.Size = New System.Drawing.Size(437, 402)
        Me.GkvKommentarTextBox.TabIndex = 1
        Me.GkvKommentarTextBox.UseEnhancedPasswordChar = False
        '
        'gbASP
        '
        Me.gbASP.Controls.Add(Me.GkvEmailASPLinkLabel)
        Me.gbASP.Controls.Add(GkvEmailASPLabel)
        Me.gbASP.Controls.Add(Me.GkvEmailASPTextBox)
        Me.gbASP.Controls.Add(GkvFaxASPLabel)
        Me.gbASP.Controls.Add(Me.GkvFaxASPTextBox)
        Me.gbASP.Controls.Add(GkvTelefonASPLabel)
        Me.gbASP.Controls.Add(Me.GkvTelefonASPTextBox)
        Me.gbASP.Controls.Add(GkvNameASPLabel)
        Me.gbASP.Controls.Add(Me.GkvNameASPTextBox)
        Me.gbASP.Location = New System.Drawing.Point(12, 321)
        Me.gbASP.Name = "gbASP"
        Me.gbASP.Size = New System.Drawing.Size(436, 124)
        Me.gbASP.TabIndex = 3
        Me.gbASP.TabStop = False
        Me.gbASP.Text = "Ansprechpartner"
        '
        'GkvEmailASPLinkLabel
        '
        Me.GkvEmailASPLinkLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvEmailASP", True))
        Me.GkvEmailASPLinkLabel.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GkvEmailASPLinkLabel.Location = New System.Drawing.Point(96, 107)
        Me.GkvEmailASPLinkLabel.Name = "GkvEmailASPLinkLabel"
        Me.GkvEmailASPLinkLabel.Size = New System.Drawing.Size(161, 23)
        Me.GkvEmailASPLinkLabel.TabIndex = 15
        Me.GkvEmailASPLinkLabel.TabStop = True
        Me.GkvEmailASPLinkLabel.Text = "Email an Ansprechpartner"
        '
        'GkvEmailASPTextBox
        '
        Me.GkvEmailASPTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvEmailASPTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvEmailASPTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvEmailASPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvEmailASP", True))
        Me.GkvEmailASPTextBox.DotBorderDepth = 4
        Me.GkvEmailASPTextBox.DotBorderGap = 5
        Me.GkvEmailASPTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvEmailASPTextBox.ExtendedState = True
        Me.GkvEmailASPTextBox.Location = New System.Drawing.Point(99, 83)
        Me.GkvEmailASPTextBox.Name = "GkvEmailASPTextBox"
        Me.GkvEmailASPTextBox.ShowBorderAlways = True
        Me.GkvEmailASPTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvEmailASPTextBox.TabIndex = 14
        Me.GkvEmailASPTextBox.UseEnhancedPasswordChar = False
        '
        'GkvFaxASPTextBox
        '
        Me.GkvFaxASPTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvFaxASPTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvFaxASPTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvFaxASPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvFaxASP", True))
        Me.GkvFaxASPTextBox.DotBorderDepth = 4
        Me.GkvFaxASPTextBox.DotBorderGap = 5
        Me.GkvFaxASPTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvFaxASPTextBox.ExtendedState = True
        Me.GkvFaxASPTextBox.Location = New System.Drawing.Point(99, 62)
        Me.GkvFaxASPTextBox.Name = "GkvFaxASPTextBox"
        Me.GkvFaxASPTextBox.ShowBorderAlways = True
        Me.GkvFaxASPTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvFaxASPTextBox.TabIndex = 13
        Me.GkvFaxASPTextBox.UseEnhancedPasswordChar = False
        '
        'GkvTelefonASPTextBox
        '
        Me.GkvTelefonASPTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvTelefonASPTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvTelefonASPTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvTelefonASPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvTelefonASP", True))
        Me.GkvTelefonASPTextBox.DotBorderDepth = 4
        Me.GkvTelefonASPTextBox.DotBorderGap = 5
        Me.GkvTelefonASPTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvTelefonASPTextBox.ExtendedState = True
        Me.GkvTelefonASPTextBox.Location = New System.Drawing.Point(99, 41)
        Me.GkvTelefonASPTextBox.Name = "GkvTelefonASPTextBox"
        Me.GkvTelefonASPTextBox.ShowBorderAlways = True
        Me.GkvTelefonASPTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvTelefonASPTextBox.TabIndex = 11
        Me.GkvTelefonASPTextBox.UseEnhancedPasswordChar = False
        '
        'GkvNameASPTextBox
        '
        Me.GkvNameASPTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.GkvNameASPTextBox.BorderColor = System.Drawing.SystemColors.Highlight
        Me.GkvNameASPTextBox.BorderColorWhenControlIsNotInFocus = System.Drawing.SystemColors.Highlight
        Me.GkvNameASPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblKrankenkassenBindingSource, "gkvNameASP", True))
        Me.GkvNameASPTextBox.DotBorderDepth = 4
        Me.GkvNameASPTextBox.DotBorderGap = 5
        Me.GkvNameASPTextBox.DrawBorder = Binarymission.WinFormControls.TextControls.BorderState.Default
        Me.GkvNameASPTextBox.ExtendedState = True
        Me.GkvNameASPTextBox.Location = New System.Drawing.Point(99, 20)
        Me.GkvNameASPTextBox.Name = "GkvNameASPTextBox"
        Me.GkvNameASPTextBox.ShowBorderAlways = True
        Me.GkvNameASPTextBox.Size = New System.Drawing.Size(317, 20)
        Me.GkvNameASPTextBox.TabIndex = 9
        Me.GkvNameASPTextBox.UseEnhancedPasswordChar = False
        '
        'uc_krankenkasse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbASP)
        Me.Controls.Add(Me.gbBemerkungen)
        Me.Controls.Add(Me.gbKK)
        Me.Controls.Add(Me.gbAdresse)
        Me.Name = "uc_krankenkasse"
        Me.Size = New System.Drawing.Size(966, 534)
        Me.gbFachdienstDetails.ResumeLayout(False)
        Me.gbFachdienstDetails.PerformLayout()
        Me.gbFachDienstKommentar.ResumeLayout(False)
        Me.gbFachDienstKommentar.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbAdresse.ResumeLayout(False)
        Me.gbAdresse.PerformLayout()
        CType(Me.TblKrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKK.ResumeLayout(False)
        Me.gbKK.PerformLayout()
        Me.gbBemerkungen.ResumeLayout(False)
        Me.gbBemerkungen.PerformLayout()
        Me.gbASP.ResumeLayout(False)
        Me.gbASP.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbFachdienstDetails As System.Windows.Forms.GroupBox
    Friend WithEvents FdiArztNrTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents FdiBetriebsstaettenNrTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents FdiaktivCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents gbFachDienstKommentar As System.Windows.Forms.GroupBox
    Friend WithEvents FdiKommentarTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents UcPersonSmall As dradedor.uc_person_small
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TextBox2 As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Uc_person_small1 As dradedor.uc_person_small
    Friend WithEvents gbAdresse As System.Windows.Forms.GroupBox
    Friend WithEvents GkvNameTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TblKrankenkassenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GkvStrasseTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvPLZTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvOrtTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbKK As System.Windows.Forms.GroupBox
    Friend WithEvents gbBemerkungen As System.Windows.Forms.GroupBox
    Friend WithEvents GkvBetriebsNummerTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvEmailTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvEmailLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents GkvURLLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents GkvTelefonTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvURLTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvFaxTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbASP As System.Windows.Forms.GroupBox
    Friend WithEvents GkvFaxASPTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvTelefonASPTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvNameASPTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvEmailASPTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GkvEmailASPLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents GkvKommentarTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents bcbgkvAktiv As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
End Class
