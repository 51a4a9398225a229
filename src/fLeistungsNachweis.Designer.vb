<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fLeistungsNachweis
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fLeistungsNachweis))
        Me.Zeile1 = New System.Windows.Forms.Label
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.colBetreuungsart = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblArztToFill = New System.Windows.Forms.Label
        Me.lblArzt = New System.Windows.Forms.Label
        Me.lblOrtDatumToFill = New System.Windows.Forms.Label
        Me.lblOrtDatum = New System.Windows.Forms.Label
        Me.lblRichtigkeit = New System.Windows.Forms.Label
        Me.lblBeteiligt = New System.Windows.Forms.Label
        Me.lblBeteiligttitel = New System.Windows.Forms.Label
        Me.dgvright = New System.Windows.Forms.DataGridView
        Me.lblMonat2 = New System.Windows.Forms.Label
        Me.lblMonat1 = New System.Windows.Forms.Label
        Me.colEnde = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvLeft = New System.Windows.Forms.DataGridView
        Me.dgvVerordnungen = New System.Windows.Forms.DataGridView
        Me.colBeginn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblKrankenkasse = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblVersichertennummer = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblGeburtsdatum = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblAnschriftPatient = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblInstistutskennzeichen = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblAnschrift = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblLeistungserbringer = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblLEGS = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.pfLeistungsnachweis = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintForm2 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        CType(Me.dgvright, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvVerordnungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Zeile1
        '
        Me.Zeile1.Location = New System.Drawing.Point(15, -2)
        Me.Zeile1.Name = "Zeile1"
        Me.Zeile1.Size = New System.Drawing.Size(343, 31)
        Me.Zeile1.TabIndex = 65
        Me.Zeile1.Text = "Leistungsnachweis über erbrachte Leistungen im Rahmen der SAPV nach § 132 d SGB V" & _
            "_Entwurf: Stand 29.06.09"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'colBetreuungsart
        '
        Me.colBetreuungsart.HeaderText = "Betreuungsart"
        Me.colBetreuungsart.Name = "colBetreuungsart"
        Me.colBetreuungsart.ReadOnly = True
        Me.colBetreuungsart.Width = 350
        '
        'lblArztToFill
        '
        Me.lblArztToFill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArztToFill.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArztToFill.Location = New System.Drawing.Point(535, 880)
        Me.lblArztToFill.Name = "lblArztToFill"
        Me.lblArztToFill.Size = New System.Drawing.Size(216, 28)
        Me.lblArztToFill.TabIndex = 95
        Me.lblArztToFill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblArzt
        '
        Me.lblArzt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArzt.Location = New System.Drawing.Point(535, 910)
        Me.lblArzt.Name = "lblArzt"
        Me.lblArzt.Size = New System.Drawing.Size(236, 12)
        Me.lblArzt.TabIndex = 93
        Me.lblArzt.Text = "Leitender Arzt des PCT"
        Me.lblArzt.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblOrtDatumToFill
        '
        Me.lblOrtDatumToFill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOrtDatumToFill.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrtDatumToFill.Location = New System.Drawing.Point(290, 881)
        Me.lblOrtDatumToFill.Name = "lblOrtDatumToFill"
        Me.lblOrtDatumToFill.Size = New System.Drawing.Size(226, 28)
        Me.lblOrtDatumToFill.TabIndex = 94
        Me.lblOrtDatumToFill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOrtDatum
        '
        Me.lblOrtDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrtDatum.Location = New System.Drawing.Point(290, 911)
        Me.lblOrtDatum.Name = "lblOrtDatum"
        Me.lblOrtDatum.Size = New System.Drawing.Size(236, 12)
        Me.lblOrtDatum.TabIndex = 92
        Me.lblOrtDatum.Text = "Ort, Datum"
        Me.lblOrtDatum.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblRichtigkeit
        '
        Me.lblRichtigkeit.Location = New System.Drawing.Point(15, 881)
        Me.lblRichtigkeit.Name = "lblRichtigkeit"
        Me.lblRichtigkeit.Size = New System.Drawing.Size(219, 47)
        Me.lblRichtigkeit.TabIndex = 91
        Me.lblRichtigkeit.Text = "Hiermit bestätige ich die Richtigkeit der Angaben auf dem Leistungsnachweis:"
        Me.lblRichtigkeit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBeteiligt
        '
        Me.lblBeteiligt.Location = New System.Drawing.Point(18, 841)
        Me.lblBeteiligt.Name = "lblBeteiligt"
        Me.lblBeteiligt.Size = New System.Drawing.Size(787, 33)
        Me.lblBeteiligt.TabIndex = 90
        Me.lblBeteiligt.Text = "keine"
        '
        'lblBeteiligttitel
        '
        Me.lblBeteiligttitel.Location = New System.Drawing.Point(18, 823)
        Me.lblBeteiligttitel.Name = "lblBeteiligttitel"
        Me.lblBeteiligttitel.Size = New System.Drawing.Size(415, 18)
        Me.lblBeteiligttitel.TabIndex = 89
        Me.lblBeteiligttitel.Text = "An der Versorgung waren folgende Kooperationspartner beteiligt:"
        '
        'dgvright
        '
        Me.dgvright.AllowUserToAddRows = False
        Me.dgvright.AllowUserToDeleteRows = False
        Me.dgvright.AllowUserToOrderColumns = True
        Me.dgvright.AllowUserToResizeColumns = False
        Me.dgvright.AllowUserToResizeRows = False
        Me.dgvright.BackgroundColor = System.Drawing.Color.White
        Me.dgvright.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvright.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvright.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvright.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvright.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvright.EnableHeadersVisualStyles = False
        Me.dgvright.GridColor = System.Drawing.Color.Black
        Me.dgvright.Location = New System.Drawing.Point(390, 309)
        Me.dgvright.Name = "dgvright"
        Me.dgvright.ReadOnly = True
        Me.dgvright.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvright.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvright.RowHeadersVisible = False
        Me.dgvright.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvright.Size = New System.Drawing.Size(380, 498)
        Me.dgvright.TabIndex = 88
        '
        'lblMonat2
        '
        Me.lblMonat2.AutoSize = True
        Me.lblMonat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonat2.Location = New System.Drawing.Point(387, 291)
        Me.lblMonat2.Name = "lblMonat2"
        Me.lblMonat2.Size = New System.Drawing.Size(51, 15)
        Me.lblMonat2.TabIndex = 87
        Me.lblMonat2.Text = "Monat:"
        '
        'lblMonat1
        '
        Me.lblMonat1.AutoSize = True
        Me.lblMonat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonat1.Location = New System.Drawing.Point(18, 291)
        Me.lblMonat1.Name = "lblMonat1"
        Me.lblMonat1.Size = New System.Drawing.Size(51, 15)
        Me.lblMonat1.TabIndex = 86
        Me.lblMonat1.Text = "Monat:"
        '
        'colEnde
        '
        Me.colEnde.HeaderText = "Ende"
        Me.colEnde.Name = "colEnde"
        Me.colEnde.ReadOnly = True
        '
        'dgvLeft
        '
        Me.dgvLeft.AllowUserToAddRows = False
        Me.dgvLeft.AllowUserToDeleteRows = False
        Me.dgvLeft.AllowUserToOrderColumns = True
        Me.dgvLeft.AllowUserToResizeColumns = False
        Me.dgvLeft.AllowUserToResizeRows = False
        Me.dgvLeft.BackgroundColor = System.Drawing.Color.White
        Me.dgvLeft.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvLeft.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeft.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvLeft.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvLeft.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvLeft.EnableHeadersVisualStyles = False
        Me.dgvLeft.GridColor = System.Drawing.Color.Black
        Me.dgvLeft.Location = New System.Drawing.Point(18, 309)
        Me.dgvLeft.Name = "dgvLeft"
        Me.dgvLeft.ReadOnly = True
        Me.dgvLeft.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeft.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvLeft.RowHeadersVisible = False
        Me.dgvLeft.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvLeft.Size = New System.Drawing.Size(361, 498)
        Me.dgvLeft.TabIndex = 85
        '
        'dgvVerordnungen
        '
        Me.dgvVerordnungen.AllowUserToAddRows = False
        Me.dgvVerordnungen.AllowUserToDeleteRows = False
        Me.dgvVerordnungen.AllowUserToOrderColumns = True
        Me.dgvVerordnungen.AllowUserToResizeColumns = False
        Me.dgvVerordnungen.AllowUserToResizeRows = False
        Me.dgvVerordnungen.BackgroundColor = System.Drawing.Color.White
        Me.dgvVerordnungen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvVerordnungen.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvVerordnungen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvVerordnungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVerordnungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colBetreuungsart, Me.colBeginn, Me.colEnde, Me.colTage})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvVerordnungen.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvVerordnungen.EnableHeadersVisualStyles = False
        Me.dgvVerordnungen.GridColor = System.Drawing.Color.Black
        Me.dgvVerordnungen.Location = New System.Drawing.Point(24, 176)
        Me.dgvVerordnungen.Name = "dgvVerordnungen"
        Me.dgvVerordnungen.ReadOnly = True
        Me.dgvVerordnungen.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvVerordnungen.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvVerordnungen.RowHeadersVisible = False
        Me.dgvVerordnungen.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvVerordnungen.Size = New System.Drawing.Size(651, 112)
        Me.dgvVerordnungen.TabIndex = 84
        '
        'colBeginn
        '
        Me.colBeginn.HeaderText = "Beginn"
        Me.colBeginn.Name = "colBeginn"
        Me.colBeginn.ReadOnly = True
        '
        'colTage
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colTage.DefaultCellStyle = DataGridViewCellStyle6
        Me.colTage.HeaderText = "Tage"
        Me.colTage.Name = "colTage"
        Me.colTage.ReadOnly = True
        '
        'lblKrankenkasse
        '
        Me.lblKrankenkasse.AutoSize = True
        Me.lblKrankenkasse.Location = New System.Drawing.Point(186, 136)
        Me.lblKrankenkasse.Name = "lblKrankenkasse"
        Me.lblKrankenkasse.Size = New System.Drawing.Size(75, 13)
        Me.lblKrankenkasse.TabIndex = 83
        Me.lblKrankenkasse.Text = "Krankenkasse"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Krankenkasse:"
        '
        'lblVersichertennummer
        '
        Me.lblVersichertennummer.AutoSize = True
        Me.lblVersichertennummer.Location = New System.Drawing.Point(186, 120)
        Me.lblVersichertennummer.Name = "lblVersichertennummer"
        Me.lblVersichertennummer.Size = New System.Drawing.Size(103, 13)
        Me.lblVersichertennummer.TabIndex = 81
        Me.lblVersichertennummer.Text = "Versichertennummer"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "Versichertennummer:"
        '
        'lblGeburtsdatum
        '
        Me.lblGeburtsdatum.AutoSize = True
        Me.lblGeburtsdatum.Location = New System.Drawing.Point(186, 105)
        Me.lblGeburtsdatum.Name = "lblGeburtsdatum"
        Me.lblGeburtsdatum.Size = New System.Drawing.Size(73, 13)
        Me.lblGeburtsdatum.TabIndex = 79
        Me.lblGeburtsdatum.Text = "Geburtsdatum"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 13)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Geburtsdatum:"
        '
        'lblAnschriftPatient
        '
        Me.lblAnschriftPatient.AutoSize = True
        Me.lblAnschriftPatient.Location = New System.Drawing.Point(186, 66)
        Me.lblAnschriftPatient.Name = "lblAnschriftPatient"
        Me.lblAnschriftPatient.Size = New System.Drawing.Size(48, 13)
        Me.lblAnschriftPatient.TabIndex = 77
        Me.lblAnschriftPatient.Text = "Anschrift"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 76
        Me.Label6.Text = "Anschrift:"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(186, 49)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(109, 13)
        Me.lblName.TabIndex = 75
        Me.lblName.Text = "Name d. Versicherten"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 13)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "Versicherter (Name, Vorname):"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(430, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Institutskennzeichen:"
        '
        'lblInstistutskennzeichen
        '
        Me.lblInstistutskennzeichen.Location = New System.Drawing.Point(538, 146)
        Me.lblInstistutskennzeichen.Name = "lblInstistutskennzeichen"
        Me.lblInstistutskennzeichen.Size = New System.Drawing.Size(202, 22)
        Me.lblInstistutskennzeichen.TabIndex = 72
        Me.lblInstistutskennzeichen.Text = "Instistutskennzeichen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(430, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Anschrift:"
        '
        'lblAnschrift
        '
        Me.lblAnschrift.Location = New System.Drawing.Point(538, 115)
        Me.lblAnschrift.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.lblAnschrift.Name = "lblAnschrift"
        Me.lblAnschrift.Size = New System.Drawing.Size(202, 27)
        Me.lblAnschrift.TabIndex = 70
        Me.lblAnschrift.Text = "Anschrift"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(430, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Leistungserbringer:"
        '
        'lblLeistungserbringer
        '
        Me.lblLeistungserbringer.Location = New System.Drawing.Point(538, 66)
        Me.lblLeistungserbringer.Name = "lblLeistungserbringer"
        Me.lblLeistungserbringer.Size = New System.Drawing.Size(202, 43)
        Me.lblLeistungserbringer.TabIndex = 68
        Me.lblLeistungserbringer.Text = "Leistungserbringer"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(430, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "LEGS:"
        '
        'lblLEGS
        '
        Me.lblLEGS.Location = New System.Drawing.Point(538, 49)
        Me.lblLEGS.Name = "lblLEGS"
        Me.lblLEGS.Size = New System.Drawing.Size(94, 17)
        Me.lblLEGS.TabIndex = 97
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.Printer
        Me.btnPrint.Location = New System.Drawing.Point(610, -2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(54, 50)
        Me.btnPrint.TabIndex = 98
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources.door
        Me.btnClose.Location = New System.Drawing.Point(670, -2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(54, 50)
        Me.btnClose.TabIndex = 99
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pfLeistungsnachweis
        '
        Me.pfLeistungsnachweis.DocumentName = "document"
        Me.pfLeistungsnachweis.Form = Me
        Me.pfLeistungsnachweis.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.pfLeistungsnachweis.PrinterSettings = CType(resources.GetObject("pfLeistungsnachweis.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.pfLeistungsnachweis.PrintFileName = Nothing
        '
        'PrintForm2
        '
        Me.PrintForm2.DocumentName = "document"
        Me.PrintForm2.Form = Me
        Me.PrintForm2.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm2.PrinterSettings = CType(resources.GetObject("PrintForm2.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm2.PrintFileName = Nothing
        '
        'fLeistungsNachweis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(842, 1024)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lblLEGS)
        Me.Controls.Add(Me.Zeile1)
        Me.Controls.Add(Me.lblArztToFill)
        Me.Controls.Add(Me.lblArzt)
        Me.Controls.Add(Me.lblOrtDatumToFill)
        Me.Controls.Add(Me.lblOrtDatum)
        Me.Controls.Add(Me.lblRichtigkeit)
        Me.Controls.Add(Me.lblBeteiligt)
        Me.Controls.Add(Me.lblBeteiligttitel)
        Me.Controls.Add(Me.dgvright)
        Me.Controls.Add(Me.lblMonat2)
        Me.Controls.Add(Me.lblMonat1)
        Me.Controls.Add(Me.dgvLeft)
        Me.Controls.Add(Me.dgvVerordnungen)
        Me.Controls.Add(Me.lblKrankenkasse)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblVersichertennummer)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblGeburtsdatum)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblAnschriftPatient)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblInstistutskennzeichen)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblAnschrift)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLeistungserbringer)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fLeistungsNachweis"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "fLeistungsNachweis"
        CType(Me.dgvright, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvVerordnungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Zeile1 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents lblArztToFill As System.Windows.Forms.Label
    Friend WithEvents lblArzt As System.Windows.Forms.Label
    Friend WithEvents lblOrtDatumToFill As System.Windows.Forms.Label
    Friend WithEvents lblOrtDatum As System.Windows.Forms.Label
    Friend WithEvents lblRichtigkeit As System.Windows.Forms.Label
    Friend WithEvents lblBeteiligt As System.Windows.Forms.Label
    Friend WithEvents lblBeteiligttitel As System.Windows.Forms.Label
    Friend WithEvents dgvright As System.Windows.Forms.DataGridView
    Friend WithEvents lblMonat2 As System.Windows.Forms.Label
    Friend WithEvents lblMonat1 As System.Windows.Forms.Label
    Friend WithEvents dgvLeft As System.Windows.Forms.DataGridView
    Friend WithEvents dgvVerordnungen As System.Windows.Forms.DataGridView
    Friend WithEvents colBetreuungsart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBeginn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEnde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblKrankenkasse As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblVersichertennummer As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblGeburtsdatum As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblAnschriftPatient As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblInstistutskennzeichen As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblAnschrift As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLeistungserbringer As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLEGS As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents pfLeistungsnachweis As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintForm2 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
