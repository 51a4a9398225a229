' Extends the WinForms TrackBar so each slider position maps to a text entry from a list of
' values, with an optional number derived from the position. The list comes from StringOfValues,
' which splits a string and resizes the range to fit. If no list was set, it is read from shared
' AssessmentTrackbar settings on the first value change. On each ValueChanged, ShowText decides
' whether lblWert shows the entry, lblNumber shows CalculatedValue, both, or neither.
Imports System
Public Class  assessment_trackbar
    Inherits System.Windows.Forms.TrackBar
#Region "------------------------------------------------------ Properties"
    Private _ListOfValues() As String
    Private _StringOfValues As String
    Private _Separator As String
    Private _ShowText As ShowState = ShowState.TextOnly
#End Region
#Region "------------------------------------------------------ Eigenschaften"
    Property ListOfValues() As String()
        Get
            Return _ListOfValues
        End Get
        Set(ByVal value As String())
            _ListOfValues = value
        End Set
    End Property
    ''' <summary>
    ''' Only the setter uses Delimiter, and CChar keeps just its first character. Minimum 0 and
    ''' Maximum Length-1 make every position a valid index into the list: "low;mid;high" with ";"
    ''' gives three entries and a range of 0 to 2.
    ''' </summary>
    Property StringOfValues(ByVal Delimiter As String) As String
        Get
            Return _StringOfValues
        End Get
        Set(ByVal value As String)
            _StringOfValues = value
            _ListOfValues = _StringOfValues.Split(CChar(Delimiter))
            MyBase.Minimum = 0
            MyBase.Maximum = _ListOfValues.Length - 1
        End Set
    End Property

    ''' <summary>
    ''' The position is scaled by the shared factor, e.g. position 3 with Faktor 2.5 gives 7.5.
    ''' </summary>
    ReadOnly Property CalculatedValue() As Double
        Get
            Return MyBase.Value * AssessmentTrackbar.Faktor
        End Get
    End Property
    Public Enum ShowState
        SliderOnly
        TextOnly
        NumberOnly
        TextAndNumber
    End Enum
    Property ShowText() As ShowState
        Get
            Return _ShowText
        End Get
        Set(ByVal value As ShowState)
            _ShowText = value
        End Set
    End Property

#End Region
#Region "------------------------------------------------------ Private Subs"
    Private Sub aho_trackbar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ValueChanged
        ' The list is filled from the shared defaults when none was set, so the indexing below has
        ' a list to read.
        If _ListOfValues Is Nothing Then
            _StringOfValues = AssessmentTrackbar.Wertestring
            _ListOfValues = _StringOfValues.Split(CChar(AssessmentTrackbar.Delimiter))
            MyBase.Minimum = 0
            MyBase.Maximum = _ListOfValues.Length - 1
        End If
        ' A new ShowText value takes effect only here, at the next value change.
        Select Case _ShowText
            Case ShowState.SliderOnly
                lblWert.Text = ""
                lblNumber.Text = ""
            Case ShowState.NumberOnly
                lblWert.Text = ""
                lblNumber.Text = CalculatedValue
            Case ShowState.TextOnly
                lblNumber.Text = ""
                lblWert.Text = _ListOfValues(Value)
                lblWert.Top = 10
                lblWert.Left = 2
                lblWert.BringToFront()
            Case ShowState.TextAndNumber
                lblWert.Text = _ListOfValues(Value)
                lblNumber.Text = CalculatedValue

        End Select
    End Sub
#End Region

End Class
