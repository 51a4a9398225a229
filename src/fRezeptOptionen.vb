' Dialog for editing report margins and options for two prescription layouts: a plain one
' ("REZEPT") and a BTM one ("REZEPT-BTM"). Load fills the fields from two stored parameter
' records. OK checks the input and writes both records back. Callers read the properties after the
' form closes, checking Cancel first.
Imports CrystalDecisions.Shared

Public Class fRezeptOptionen

    Private _BTMLeft As Integer
    Private _BTMTop As Integer
    Private _RLeft As Integer
    Private _RTop As Integer
    ''' <summary>
    ''' Starts True, so closing the window any way other than a completed OK reports a cancel.
    ''' </summary>
    Private _Cancel As Boolean = True
    Private _PageOrientation As PaperOrientation


    Private Sub fRezeptOptionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim oP As New tblParameter

        oP.parBereich = "REPORT"
        oP.parName = "REZEPT"
        oP.parBeschreibung = "In Wert 1 ist der obere Rand, Wert 2 der linke"
        oP.parint1 = 800
        oP.parint2 = 1100
        ' The margins set above (top 800, left 1100) are passed in, and the returned record
        ' supplies the values that are shown.
        oP = database.CheckDefaultParameters(oP)
        RandObenNRTextBox.Text = oP.parint1
        RandLinksNRTextbox.Text = oP.parint2
        ' A stored parbool1 of True selects portrait; False selects landscape.
        _PageOrientation = IIf(oP.parbool1, PaperOrientation.Portrait, PaperOrientation.Landscape)
        rbHochformat.Checked = (_PageOrientation = PaperOrientation.Portrait)

        oP.parBereich = "REPORT"
        oP.parName = "REZEPT-BTM"
        oP.parBeschreibung = "In Wert 1 ist der obere Rand, Wert 2 der linke, logischer Wert2 Betriebsstättennummer drucken"
        oP.parint1 = 800
        oP.parint2 = 1300
        oP.parbool2 = False
        oP = database.CheckDefaultParameters(oP)
        RandObenBTMTextBox.Text = oP.parint1
        RandLinksBTMTextBox.Text = oP.parint2
        rbBNRAndrucken.Checked = oP.parbool2

    End Sub

    ''' <summary>
    ''' These getters convert the textbox text to Integer implicitly, so they are only reliable once
    ''' OK has passed its numeric check.
    ''' </summary>
    Public ReadOnly Property RLeft() As Integer
        Get
            Return RandLinksNRTextbox.Text
        End Get
    End Property
    Public ReadOnly Property RTop() As Integer
        Get
            Return RandObenNRTextBox.Text
        End Get
    End Property
    Public ReadOnly Property BTMLeft() As Integer
        Get
            Return RandLinksBTMTextBox.Text
        End Get
    End Property
    Public ReadOnly Property BTMTop() As Integer
        Get
            Return RandObenBTMTextBox.Text
        End Get
    End Property
    Public ReadOnly Property Cancel() As Boolean
        Get
            Return _Cancel
        End Get
    End Property
    Public ReadOnly Property PageOrientation() As PaperOrientation
        Get
            ' Recomputed from the radio button on each read, so it reflects the user's last choice
            ' rather than the loaded value.
            _PageOrientation = PaperOrientation.Landscape
            If rbHochformat.Checked Then _PageOrientation = PaperOrientation.Portrait
            Return _PageOrientation
        End Get
    End Property
    Public ReadOnly Property BetriebsstätteAndrucken() As Boolean
        Get
            Return rbBNRAndrucken.Checked
        End Get
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' All four margins must be numeric. Otherwise a message is shown and the dialog stays open
        ' with Cancel unchanged.
        If Not IsNumeric(RandObenNRTextBox.Text) OrElse Not IsNumeric(RandLinksNRTextbox.Text) _
            OrElse Not IsNumeric(RandObenBTMTextBox.Text) OrElse Not IsNumeric(RandLinksBTMTextBox.Text) Then
            ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Bitte für alle Ränder eine Zahl eingeben.")
            Exit Sub
        End If

        Dim oP As New tblParameter

        oP.parBereich = "REPORT"
        oP.parName = "REZEPT"
        oP.parint1 = RandObenNRTextBox.Text
        oP.parint2 = RandLinksNRTextbox.Text
        oP.parbool1 = rbHochformat.Checked
        database.SetDefaultParameters(oP)

        With oP
            ' Appending to "REZEPT" gives "REZEPT-BTM", the key read in Load. Orientation is
            ' stored in both records.
            .parName = .parName & "-BTM"
            .parint1 = RandObenBTMTextBox.Text
            .parint2 = RandLinksBTMTextBox.Text
            .parbool1 = rbHochformat.Checked
            .parbool2 = rbBNRAndrucken.Checked
        End With
        database.SetDefaultParameters(oP)
        ' Set only after both records have been saved.
        _Cancel = False
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _Cancel = True
        Me.Close()
    End Sub
End Class
