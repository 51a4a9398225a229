<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTeamAssistent1
    Inherits System.Windows.Forms.Form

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
        Dim Label14 As System.Windows.Forms.Label
        Dim lblZeitamPatienten As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim lblFahrtzeit As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fTeamAssistent1))
        Me.gbPatient = New System.Windows.Forms.GroupBox
        Me.LabelPatient = New System.Windows.Forms.Label
        Me.PatientenComboBox = New System.Windows.Forms.ComboBox
        Me.TblPatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbTeilnehmer = New System.Windows.Forms.GroupBox
        Me.UcRTFTextBoxBeschreibung = New ucRTFTextBox
        Me.gbInternerText = New System.Windows.Forms.GroupBox
        Me.vlfKommentarTextBox = New System.Windows.Forms.TextBox
        Me.gbLeistung = New System.Windows.Forms.GroupBox
        Me.LabelArbeitsbereich = New System.Windows.Forms.Label
        Me.LeistungenComboBox = New System.Windows.Forms.ComboBox
        Me.DatumVon = New System.Windows.Forms.DateTimePicker
        Me.DatumBis = New System.Windows.Forms.DateTimePicker
        Me.Zeiten = New System.Windows.Forms.GroupBox
        Me.vlfIstRufbereitschaftCheckBox = New System.Windows.Forms.CheckBox
        Me.vlfKilometerTextBox = New System.Windows.Forms.TextBox
        Me.vlfFahrtZeitextBox = New System.Windows.Forms.TextBox
        Me.ZeitGesamt = New System.Windows.Forms.TextBox
        Me.vlfZeitSystemischTextBox = New System.Windows.Forms.TextBox
        Me.vlfZeitAngehoerigeTextBox = New System.Windows.Forms.TextBox
        Me.vlfZeitPatientTextBox = New System.Windows.Forms.TextBox
        Me.vlfHausbesuchCheckBox = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ToolStripTeamAssistent = New System.Windows.Forms.ToolStrip
        Me.ToolStripAdd = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSave = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBoxTitel = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Label14 = New System.Windows.Forms.Label
        lblZeitamPatienten = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        lblFahrtzeit = New System.Windows.Forms.Label
        Me.gbPatient.SuspendLayout()
        CType(Me.TblPatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbInternerText.SuspendLayout()
        Me.gbLeistung.SuspendLayout()
        Me.Zeiten.SuspendLayout()
        Me.ToolStripTeamAssistent.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(6, 23)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(55, 14)
        Label14.TabIndex = 19
        Label14.Text = "Datum von:"
        '
        'lblZeitamPatienten
        '
        lblZeitamPatienten.AutoSize = True
        lblZeitamPatienten.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblZeitamPatienten.Location = New System.Drawing.Point(6, 86)
        lblZeitamPatienten.Name = "lblZeitamPatienten"
        lblZeitamPatienten.Size = New System.Drawing.Size(80, 14)
        lblZeitamPatienten.TabIndex = 25
        lblZeitamPatienten.Text = "Zeit am Patienten:"
        AddHandler lblZeitamPatienten.Click, AddressOf lblZeitamPatienten_Click
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(6, 110)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(89, 14)
        Label13.TabIndex = 27
        Label13.Text = "Zeit für Angehörige:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(6, 134)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(96, 14)
        Label12.TabIndex = 29
        Label12.Text = "Zeit für Systemisches :"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(6, 158)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(41, 14)
        Label4.TabIndex = 31
        Label4.Text = "Gesamt:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(6, 44)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(51, 14)
        Label2.TabIndex = 33
        Label2.Text = "Datum bis:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(6, 189)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(96, 14)
        Label5.TabIndex = 35
        Label5.Text = "Gefahrene Kilometer :"
        '
        'lblFahrtzeit
        '
        lblFahrtzeit.AutoSize = True
        lblFahrtzeit.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFahrtzeit.Location = New System.Drawing.Point(6, 212)
        lblFahrtzeit.Name = "lblFahrtzeit"
        lblFahrtzeit.Size = New System.Drawing.Size(44, 14)
        lblFahrtzeit.TabIndex = 42
        lblFahrtzeit.Text = "Fahrtzeit:"
        '
        'gbPatient
        '
        Me.gbPatient.Controls.Add(Me.LabelPatient)
        Me.gbPatient.Controls.Add(Me.PatientenComboBox)
        Me.gbPatient.Location = New System.Drawing.Point(12, 85)
        Me.gbPatient.Name = "gbPatient"
        Me.gbPatient.Size = New System.Drawing.Size(370, 195)
        Me.gbPatient.TabIndex = 1
        Me.gbPatient.TabStop = False
        Me.gbPatient.Text = "Patient"
        '
        'LabelPatient
        '
        Me.LabelPatient.AutoSize = True
        Me.LabelPatient.Location = New System.Drawing.Point(7, 44)
        Me.LabelPatient.Name = "LabelPatient"
        Me.LabelPatient.Size = New System.Drawing.Size(0, 13)
        Me.LabelPatient.TabIndex = 1
        '
        'PatientenComboBox
        '
        Me.PatientenComboBox.DataSource = Me.TblPatientenBindingSource
        Me.PatientenComboBox.DisplayMember = "patid"
        Me.PatientenComboBox.FormattingEnabled = True
        Me.PatientenComboBox.Location = New System.Drawing.Point(6, 16)
        Me.PatientenComboBox.Name = "PatientenComboBox"
        Me.PatientenComboBox.Size = New System.Drawing.Size(349, 21)
        Me.PatientenComboBox.TabIndex = 0
        Me.PatientenComboBox.ValueMember = "patid"
        '
        'TblPatientenBindingSource
        '
        Me.TblPatientenBindingSource.DataSource = GetType(tblPatienten)
        '
        'gbTeilnehmer
        '
        Me.gbTeilnehmer.Location = New System.Drawing.Point(10, 286)
        Me.gbTeilnehmer.Name = "gbTeilnehmer"
        Me.gbTeilnehmer.Size = New System.Drawing.Size(1157, 151)
        Me.gbTeilnehmer.TabIndex = 4
        Me.gbTeilnehmer.TabStop = False
        Me.gbTeilnehmer.Text = "Teilnehmer"
        '
        'UcRTFTextBoxBeschreibung
        '
        Me.UcRTFTextBoxBeschreibung.Bold = False
        Me.UcRTFTextBoxBeschreibung.Italic = False
        Me.UcRTFTextBoxBeschreibung.Location = New System.Drawing.Point(10, 443)
        Me.UcRTFTextBoxBeschreibung.Name = "UcRTFTextBoxBeschreibung"
        Me.UcRTFTextBoxBeschreibung.ptSize = 8.25!
        Me.UcRTFTextBoxBeschreibung.rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Verdana;}}" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.UcRTFTextBoxBeschreibung.Size = New System.Drawing.Size(1157, 287)
        Me.UcRTFTextBoxBeschreibung.Strikeout = False
        Me.UcRTFTextBoxBeschreibung.TabIndex = 5
        Me.UcRTFTextBoxBeschreibung.Underline = False
        '
        'gbInternerText
        '
        Me.gbInternerText.Controls.Add(Me.vlfKommentarTextBox)
        Me.gbInternerText.Location = New System.Drawing.Point(879, 29)
        Me.gbInternerText.Name = "gbInternerText"
        Me.gbInternerText.Size = New System.Drawing.Size(293, 262)
        Me.gbInternerText.TabIndex = 3
        Me.gbInternerText.TabStop = False
        Me.gbInternerText.Text = "Bemerkungen - Sonstiges (intern)"
        '
        'vlfKommentarTextBox
        '
        Me.vlfKommentarTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vlfKommentarTextBox.Location = New System.Drawing.Point(3, 16)
        Me.vlfKommentarTextBox.Multiline = True
        Me.vlfKommentarTextBox.Name = "vlfKommentarTextBox"
        Me.vlfKommentarTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vlfKommentarTextBox.Size = New System.Drawing.Size(287, 243)
        Me.vlfKommentarTextBox.TabIndex = 0
        '
        'gbLeistung
        '
        Me.gbLeistung.Controls.Add(Me.LabelArbeitsbereich)
        Me.gbLeistung.Controls.Add(Me.LeistungenComboBox)
        Me.gbLeistung.Location = New System.Drawing.Point(388, 27)
        Me.gbLeistung.Name = "gbLeistung"
        Me.gbLeistung.Size = New System.Drawing.Size(276, 253)
        Me.gbLeistung.TabIndex = 2
        Me.gbLeistung.TabStop = False
        Me.gbLeistung.Text = "Leistungsart"
        '
        'LabelArbeitsbereich
        '
        Me.LabelArbeitsbereich.AutoSize = True
        Me.LabelArbeitsbereich.Location = New System.Drawing.Point(7, 51)
        Me.LabelArbeitsbereich.Name = "LabelArbeitsbereich"
        Me.LabelArbeitsbereich.Size = New System.Drawing.Size(0, 13)
        Me.LabelArbeitsbereich.TabIndex = 1
        '
        'LeistungenComboBox
        '
        Me.LeistungenComboBox.FormattingEnabled = True
        Me.LeistungenComboBox.Location = New System.Drawing.Point(7, 23)
        Me.LeistungenComboBox.Name = "LeistungenComboBox"
        Me.LeistungenComboBox.Size = New System.Drawing.Size(263, 21)
        Me.LeistungenComboBox.TabIndex = 0
        '
        'DatumVon
        '
        Me.DatumVon.AccessibleDescription = ""
        Me.DatumVon.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.DatumVon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatumVon.Location = New System.Drawing.Point(63, 18)
        Me.DatumVon.Name = "DatumVon"
        Me.DatumVon.Size = New System.Drawing.Size(121, 20)
        Me.DatumVon.TabIndex = 0
        '
        'DatumBis
        '
        Me.DatumBis.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.DatumBis.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatumBis.Location = New System.Drawing.Point(63, 40)
        Me.DatumBis.Name = "DatumBis"
        Me.DatumBis.Size = New System.Drawing.Size(121, 20)
        Me.DatumBis.TabIndex = 1
        '
        'Zeiten
        '
        Me.Zeiten.Controls.Add(Me.vlfIstRufbereitschaftCheckBox)
        Me.Zeiten.Controls.Add(Me.vlfKilometerTextBox)
        Me.Zeiten.Controls.Add(Me.vlfFahrtZeitextBox)
        Me.Zeiten.Controls.Add(Me.ZeitGesamt)
        Me.Zeiten.Controls.Add(Me.vlfZeitSystemischTextBox)
        Me.Zeiten.Controls.Add(Me.vlfZeitAngehoerigeTextBox)
        Me.Zeiten.Controls.Add(Me.vlfZeitPatientTextBox)
        Me.Zeiten.Controls.Add(Me.vlfHausbesuchCheckBox)
        Me.Zeiten.Controls.Add(Me.Label11)
        Me.Zeiten.Controls.Add(lblFahrtzeit)
        Me.Zeiten.Controls.Add(Me.DatumBis)
        Me.Zeiten.Controls.Add(Me.Label10)
        Me.Zeiten.Controls.Add(Me.DatumVon)
        Me.Zeiten.Controls.Add(Me.Label9)
        Me.Zeiten.Controls.Add(Me.Label1)
        Me.Zeiten.Controls.Add(Me.Label7)
        Me.Zeiten.Controls.Add(Me.Label6)
        Me.Zeiten.Controls.Add(Label5)
        Me.Zeiten.Controls.Add(Label2)
        Me.Zeiten.Controls.Add(Label4)
        Me.Zeiten.Controls.Add(Label12)
        Me.Zeiten.Controls.Add(Label13)
        Me.Zeiten.Controls.Add(lblZeitamPatienten)
        Me.Zeiten.Controls.Add(Label14)
        Me.Zeiten.Location = New System.Drawing.Point(670, 27)
        Me.Zeiten.Name = "Zeiten"
        Me.Zeiten.Size = New System.Drawing.Size(203, 253)
        Me.Zeiten.TabIndex = 3
        Me.Zeiten.TabStop = False
        Me.Zeiten.Text = "Zeiten"
        '
        'vlfIstRufbereitschaftCheckBox
        '
        Me.vlfIstRufbereitschaftCheckBox.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.vlfIstRufbereitschaftCheckBox.FlatAppearance.BorderSize = 0
        Me.vlfIstRufbereitschaftCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.vlfIstRufbereitschaftCheckBox.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!)
        Me.vlfIstRufbereitschaftCheckBox.Location = New System.Drawing.Point(6, 229)
        Me.vlfIstRufbereitschaftCheckBox.Name = "vlfIstRufbereitschaftCheckBox"
        Me.vlfIstRufbereitschaftCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.vlfIstRufbereitschaftCheckBox.Size = New System.Drawing.Size(115, 24)
        Me.vlfIstRufbereitschaftCheckBox.TabIndex = 10
        Me.vlfIstRufbereitschaftCheckBox.Text = "Rufbereitschaft"
        Me.vlfIstRufbereitschaftCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.vlfIstRufbereitschaftCheckBox.UseVisualStyleBackColor = True
        '
        'vlfKilometerTextBox
        '
        Me.vlfKilometerTextBox.Location = New System.Drawing.Point(111, 183)
        Me.vlfKilometerTextBox.Name = "vlfKilometerTextBox"
        Me.vlfKilometerTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfKilometerTextBox.TabIndex = 8
        '
        'vlfFahrtZeitextBox
        '
        Me.vlfFahrtZeitextBox.Location = New System.Drawing.Point(111, 208)
        Me.vlfFahrtZeitextBox.Name = "vlfFahrtZeitextBox"
        Me.vlfFahrtZeitextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfFahrtZeitextBox.TabIndex = 9
        '
        'ZeitGesamt
        '
        Me.ZeitGesamt.Location = New System.Drawing.Point(111, 158)
        Me.ZeitGesamt.Name = "ZeitGesamt"
        Me.ZeitGesamt.Size = New System.Drawing.Size(57, 20)
        Me.ZeitGesamt.TabIndex = 7
        '
        'vlfZeitSystemischTextBox
        '
        Me.vlfZeitSystemischTextBox.Location = New System.Drawing.Point(111, 130)
        Me.vlfZeitSystemischTextBox.Name = "vlfZeitSystemischTextBox"
        Me.vlfZeitSystemischTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfZeitSystemischTextBox.TabIndex = 6
        '
        'vlfZeitAngehoerigeTextBox
        '
        Me.vlfZeitAngehoerigeTextBox.Location = New System.Drawing.Point(111, 106)
        Me.vlfZeitAngehoerigeTextBox.Name = "vlfZeitAngehoerigeTextBox"
        Me.vlfZeitAngehoerigeTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfZeitAngehoerigeTextBox.TabIndex = 5
        '
        'vlfZeitPatientTextBox
        '
        Me.vlfZeitPatientTextBox.Location = New System.Drawing.Point(111, 79)
        Me.vlfZeitPatientTextBox.Name = "vlfZeitPatientTextBox"
        Me.vlfZeitPatientTextBox.Size = New System.Drawing.Size(57, 20)
        Me.vlfZeitPatientTextBox.TabIndex = 4
        '
        'vlfHausbesuchCheckBox
        '
        Me.vlfHausbesuchCheckBox.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.vlfHausbesuchCheckBox.FlatAppearance.BorderSize = 0
        Me.vlfHausbesuchCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.vlfHausbesuchCheckBox.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!)
        Me.vlfHausbesuchCheckBox.Location = New System.Drawing.Point(6, 58)
        Me.vlfHausbesuchCheckBox.Name = "vlfHausbesuchCheckBox"
        Me.vlfHausbesuchCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.vlfHausbesuchCheckBox.Size = New System.Drawing.Size(115, 24)
        Me.vlfHausbesuchCheckBox.TabIndex = 3
        Me.vlfHausbesuchCheckBox.Text = "Hausbesuch"
        Me.vlfHausbesuchCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.vlfHausbesuchCheckBox.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(174, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 14)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Std."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(174, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 14)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "km"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(174, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 14)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Std."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(174, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 14)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Std."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(174, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 14)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Std."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft JhengHei", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(174, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 14)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Std."
        '
        'ToolStripTeamAssistent
        '
        Me.ToolStripTeamAssistent.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripAdd, Me.ToolStripSave})
        Me.ToolStripTeamAssistent.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripTeamAssistent.Name = "ToolStripTeamAssistent"
        Me.ToolStripTeamAssistent.Size = New System.Drawing.Size(1184, 25)
        Me.ToolStripTeamAssistent.TabIndex = 14
        Me.ToolStripTeamAssistent.Text = "ToolStrip1"
        '
        'ToolStripAdd
        '
        Me.ToolStripAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripAdd.Image = CType(resources.GetObject("ToolStripAdd.Image"), System.Drawing.Image)
        Me.ToolStripAdd.Name = "ToolStripAdd"
        Me.ToolStripAdd.RightToLeftAutoMirrorImage = True
        Me.ToolStripAdd.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripAdd.Text = "Neu hinzufügen"
        '
        'ToolStripSave
        '
        Me.ToolStripSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSave.Image = My.Resources.Resources.disk_yellow
        Me.ToolStripSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSave.Name = "ToolStripSave"
        Me.ToolStripSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripSave.Text = "Sichern"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeichernToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(128, 20)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'TextBoxTitel
        '
        Me.TextBoxTitel.Location = New System.Drawing.Point(6, 17)
        Me.TextBoxTitel.Name = "TextBoxTitel"
        Me.TextBoxTitel.Size = New System.Drawing.Size(349, 20)
        Me.TextBoxTitel.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxTitel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 50)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Titel"
        '
        'fTeamAssistent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(1184, 742)
        Me.Controls.Add(Me.UcRTFTextBoxBeschreibung)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStripTeamAssistent)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Zeiten)
        Me.Controls.Add(Me.gbLeistung)
        Me.Controls.Add(Me.gbInternerText)
        Me.Controls.Add(Me.gbTeilnehmer)
        Me.Controls.Add(Me.gbPatient)
        Me.Name = "fTeamAssistent1"
        Me.Text = "Assistent Teambesprechungen / -leistungen"
        Me.gbPatient.ResumeLayout(False)
        Me.gbPatient.PerformLayout()
        CType(Me.TblPatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbInternerText.ResumeLayout(False)
        Me.gbInternerText.PerformLayout()
        Me.gbLeistung.ResumeLayout(False)
        Me.gbLeistung.PerformLayout()
        Me.Zeiten.ResumeLayout(False)
        Me.Zeiten.PerformLayout()
        Me.ToolStripTeamAssistent.ResumeLayout(False)
        Me.ToolStripTeamAssistent.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbPatient As System.Windows.Forms.GroupBox
    Friend WithEvents gbTeilnehmer As System.Windows.Forms.GroupBox
    Friend WithEvents gbInternerText As System.Windows.Forms.GroupBox
    Friend WithEvents UcRTFTextBoxBeschreibung As ucRTFTextBox
    Friend WithEvents gbLeistung As System.Windows.Forms.GroupBox
    Friend WithEvents PatientenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DatumVon As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatumBis As System.Windows.Forms.DateTimePicker
    Friend WithEvents Zeiten As System.Windows.Forms.GroupBox
    Friend WithEvents vlfHausbesuchCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents vlfZeitPatientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents vlfZeitAngehoerigeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents vlfZeitSystemischTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZeitGesamt As System.Windows.Forms.TextBox
    Friend WithEvents vlfIstRufbereitschaftCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents vlfKilometerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents vlfFahrtZeitextBox As System.Windows.Forms.TextBox
    Friend WithEvents vlfKommentarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblPatientenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripTeamAssistent As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeistungenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxTitel As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPatient As System.Windows.Forms.Label
    Friend WithEvents LabelArbeitsbereich As System.Windows.Forms.Label
End Class
