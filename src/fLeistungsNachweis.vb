Imports System.Drawing.Printing

Partial Public Class fLeistungsNachweis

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
    Public vozid As Integer
    Public patid As Integer
    Dim db As New PersonenDataContext
    Dim _patient As tblPatienten

    Public Sub New()
        InitializeComponent()
        ' Load is wired here because the handler has no Handles clause.
        AddHandler Me.Load, AddressOf fLeistungsNachweis_Load
    End Sub

    Private Sub PrintForm()
        With Me.pfLeistungsnachweis
            .PrinterSettings.DefaultPageSettings.Margins.Left = Defaults.LeistungsNachweiMarginLeft
            .PrinterSettings.DefaultPageSettings.Margins.Top = Defaults.LeistungsNachweiMarginTop
            .PrinterSettings.DefaultPageSettings.Margins.Right = 5
            .PrintAction = PrintAction.PrintToPrinter
            .Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        End With
    End Sub
    Private Function DaysInVerordnungen(ByVal vo As tblVerordnungen) As Integer
        Dim endDate As Date
        endDate = vo.voiDatumEnde.Date
        ' Ends the period at the death date when the patient died before the prescribed end.
        If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.HasValue Then
            If vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date < endDate Then
                endDate = vo.tblVerordnungsZyklen.tblPatienten.patSterbedatum.Value.Date
            End If
        End If
        ' Counts both ends inclusively, so a prescription running from the 1st to the 3rd gives 3
        ' days.
        Return DateDiff(DateInterval.Day, vo.voiDatumBeginn.Date, endDate) + 1
    End Function
    ''' <summary>
    ''' Must apply the same death-date cap as DaysInVerordnungen so the printed end date and day
    ''' count agree.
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
        ' Hides the buttons so the full-window print leaves them out.
        Me.btnPrint.Visible = False
        Me.btnClose.Visible = False
        PrintForm()
        Me.btnPrint.Visible = True
        Me.btnPrint.BringToFront()
        Me.btnClose.Visible = True
        Me.btnPrint.BringToFront()
    End Sub
    Private Sub AddCol(ByRef col As DataGridViewTextBoxColumn)
        Me.dgvLeft.Columns.Add(col)
        Dim col2 As New DataGridViewTextBoxColumn
        ' A column object can belong to only one grid, so the right grid gets a clone.
        col2 = col.Clone
        Me.dgvright.Columns.Add(col2)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
