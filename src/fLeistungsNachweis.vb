' Fills a printable record of services for one care cycle and prints it. The constructor hooks up
' Load. Load reads everything from clsLeistungsnachweis using vozid, fills the provider and
' patient labels, and lists the prescriptions. It then gives both month grids the same columns
' through AddCol and fills their rows through TagesZeile. Clicking print hides the buttons, prints
' an image of the form and shows the buttons again. Two date helpers shorten a prescription at the
' patient's death date.
Imports System.Drawing.Printing

Partial Public Class fLeistungsNachweis

    ''' <summary>
    ''' Holds one service type: an id, whether it is counted or summed, a display name, a value and
    ''' a grid column index.
    ''' </summary>
    Private Class LeistungsListe
        Public Property lstID As Integer
        Public Property lstWay As colWay
        Public Property lstName As String
        Public Property lstValue As Double
        Public Property lstColumn As Integer
    End Class
    Private Enum colWay
        Summe = 0
        Anzahl = 1
    End Enum
    ''' <summary>
    ''' Must be set before the form loads, because Load passes it to clsLeistungsnachweis.
    ''' </summary>
    Public vozid As Integer
    Public patid As Integer
    Dim db As New PersonenDataContext
    Dim _patient As tblPatienten

    Public Sub New()
        InitializeComponent()
        ' Load is attached here instead of through a Handles clause.
        AddHandler Me.Load, AddressOf fLeistungsNachweis_Load
    End Sub

    Private Sub PrintForm()
        With Me.pfLeistungsnachweis
            ' Left and top margins come from Defaults, and the right margin is fixed at 5.
            ' PageSettings margins are in hundredths of an inch.
            .PrinterSettings.DefaultPageSettings.Margins.Left = Defaults.LeistungsNachweiMarginLeft
            .PrinterSettings.DefaultPageSettings.Margins.Top = Defaults.LeistungsNachweiMarginTop
            .PrinterSettings.DefaultPageSettings.Margins.Right = 5
            .PrintAction = PrintAction.PrintToPrinter
            ' Prints an image of the whole window, so anything visible on the form appears on
            ' paper.
            .Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        End With
    End Sub
    ''' <summary>
    ''' Counts days inclusively and stops at the death date if that comes earlier. For example, a
    ''' prescription from 1 to 31 March with a death on 10 March gives DateDiff 9 plus 1, which is
    ''' 10. Without a death date it gives 31.
    ''' </summary>
    Private Function DaysInVerordnungen(ByVal vo As tblVerordnungen) As Integer
        Dim endDate As Date
        endDate = vo.voiDatumEnde.Date
        If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.HasValue Then
            If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date < endDate Then
                endDate = vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date
            End If
        End If
        Return DateDiff(DateInterval.Day, vo.voiDatumBeginn.Date, endDate) + 1
    End Function
    ''' <summary>
    ''' Uses the same cap as DaysInVerordnungen but returns the date itself.
    ''' </summary>
    Private Function Enddate(ByVal vo As tblVerordnungen) As Date
        Dim datEnde As Date
        datEnde = vo.voiDatumEnde.Date
        If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.HasValue Then
            If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date < datEnde Then
                datEnde = vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date
            End If
        End If
        Return datEnde
    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Hides the buttons so they do not appear on the printed image.
        Me.btnPrint.Visible = False
        Me.btnClose.Visible = False
        PrintForm()
        Me.btnPrint.Visible = True
        Me.btnPrint.BringToFront()
        Me.btnClose.Visible = True
        Me.btnPrint.BringToFront()
    End Sub
    ''' <summary>
    ''' A DataGridView column can belong to only one grid, so the right grid gets a clone. This
    ''' keeps both grids' columns identical and in the same order, so TagesZeile's row arrays fit
    ''' either grid.
    ''' </summary>
    Private Sub AddCol(ByRef col As DataGridViewTextBoxColumn)
        Me.dgvLeft.Columns.Add(col)
        Dim col2 As New DataGridViewTextBoxColumn
        col2 = col.Clone
        Me.dgvright.Columns.Add(col2)
    End Sub

    ''' <summary>
    ''' Fills the sheet for the cycle vozid from clsLeistungsnachweis: provider and patient, the
    ''' prescriptions with their days, and a grid for each of the two months with a row per day
    ''' and a column per service type marked for printing. Without prescriptions only the header
    ''' is filled.
    ''' </summary>
    Private Sub fLeistungsNachweis_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        With Heimatadresse
            lblLeistungserbringer.Text = ahoTools.ExtendNamesIfNotEmpty(.Name1, .Name2, vbNewLine)
            lblAnschrift.Text = .Strasse & vbNewLine & .PLZ & " " & .Ort
            lblInstistutskennzeichen.Text = .Institutskennzeichen
            lblLEGS.Text = .LEGS
            lblOrtDatumToFill.Text = .Ort & ", den " & FormatDateTime(Now, DateFormat.ShortDate)
            lblArztToFill.Text = .Ansprechpartner
        End With

        Dim daten As New clsLeistungsnachweis(vozid)
        ' Leaves the patient labels and both grids empty.
        If daten.VerordnungsListe.Count = 0 Then Exit Sub
        _patient = daten.Patient
        With _patient
            lblName.Text = ahoTools.GetShowNameByPerson(.tblpersonen)
            lblAnschriftPatient.Text = .tblpersonen.perstr & vbNewLine & .tblpersonen.perplz & " " & .tblpersonen.perort
            lblGeburtsdatum.Text = FormatDateTime(.patGeburtstag, DateFormat.ShortDate)
            ' A missing insurance number is shown as empty text.
            lblVersichertennummer.Text = If(.patVersichertennummer, "")
            lblKrankenkasse.Text = .tblKrankenkassen.gkvName
        End With
        For Each vo In daten.VerordnungsListe
            dgvVerordnungen.Rows.Add(vo.Massnahme, vo.Beginn, vo.Ende, vo.Tage)
        Next
        ' If Fachdienste is empty, the label keeps its designer text.
        If daten.Fachdienste.Length > 0 Then lblBeteiligt.Text = daten.Fachdienste
        lblMonat1.Text = "Monat: " & daten.Monat1
        lblMonat2.Text = "Monat: " & daten.Monat2

        ' Five fixed columns, then one per service type. Counted types get the prefix "Anzahl "
        ' and all others get "Dauer ". For example, two service types give 7 columns.
        Dim titel As New List(Of String) From {"Tag", "Bereitschaft", "Anzahl Besuche", "Dauer Besuche", "Fahrtdauer"}
        For Each art In daten.LeistungsArten
            titel.Add(If(art.lstWay = clsLeistungsnachweis.colWay.Anzahl, "Anzahl ", "Dauer ") & art.lstName)
        Next
        For Each t In titel
            AddCol(New DataGridViewTextBoxColumn With {.HeaderText = t, .SortMode = DataGridViewColumnSortMode.NotSortable})
        Next
        For Each zeile In daten.LeistungsListe1
            dgvLeft.Rows.Add(TagesZeile(zeile, titel.Count))
        Next
        For Each zeile In daten.LeistungsListe2
            dgvright.Rows.Add(TagesZeile(zeile, titel.Count))
        Next
    End Sub

    ''' <summary>
    ''' Lines up the five fixed values and seven extra fields in column order, then keeps only the
    ''' first spalten. For example, spalten 7 gives Tag through Fahrtdauer plus Zusatzfeld1 and
    ''' Zusatzfeld2. Take yields at most the twelve values available.
    ''' </summary>
    Private Function TagesZeile(ByVal zeile As clsLeistungsListenItem, ByVal spalten As Integer) As Object()
        Dim werte() As Object = {zeile.Tag, zeile.Bereitschaft, zeile.AnzahlBesuche, zeile.DauerBesuche, zeile.Fahrtdauer,
                                 zeile.Zusatzfeld1, zeile.Zusatzfeld2, zeile.Zusatzfeld3, zeile.Zusatzfeld4, zeile.Zusatzfeld5, zeile.Zusatzfeld6, zeile.Zusatzfeld7}
        Return werte.Take(spalten).ToArray
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
