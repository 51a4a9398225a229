''' <summary>
''' A toolbar-equipped rich text editor control: the toolbar's buttons and combo boxes set the font
''' family, size, bold, italic, underline and strikeout, the text and background colours, paste text
''' and open a full-screen editor dialog. Each style toggle or combo choice goes through a public
''' property whose setter stores the value in a field and calls ChangeFont. ChangeFont builds a new
''' Font from the stored family, size and combined style, and applies it to the selected text, or to
''' the whole box when nothing is selected. ChangeFont does nothing until the Load handler has
''' filled the size list. The two Changed flags tell ChangeFont whether family and size come from
''' the combos or are read back from the selection's font.
''' </summary>
Public Class ucRTFTextBox
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Toggle state shown by the toolbar buttons; SetFontStyle combines these four flags into one
    ''' FontStyle.
    ''' </summary>
    Dim _Bold, _Italic, _Underline, _StrikeOut As Boolean
    Dim _FontFamily As FontFamily
    Dim _FontStyle As FontStyle
    ''' <summary>
    ''' Maps each family name shown in cbFonts to its FontFamily object, so the selected combo text
    ''' can be turned back into a family.
    ''' </summary>
    Dim _colFamilies As Collection
    ''' <summary>
    ''' Point size ChangeFont uses, either taken from the size combo or read back from the selected
    ''' text's font.
    ''' </summary>
    Dim _ptSize As Single
    ''' <summary>
    ''' Set by the combo handlers just before the property setter runs; ChangeFont clears them, and
    ''' when one is clear it takes that value from the selection instead. Example: choosing "14"
    ''' sets _FontsizeChanged, ChangeFont keeps 14 and clears the flag, and a later Bold click reads
    ''' the size from the selected text.
    ''' </summary>
    Dim _FontsizeChanged As Boolean
    Dim _FontFamilyChanged As Boolean
    Private Sub ucRTFTextBox_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim Family As FontFamily
        Dim fdx, nIndex As Integer

        With cbFonts
            'Schriftartenfelder abfüllen
            nIndex = 0
            _colFamilies = New Collection
            For Each Family In FontFamily.Families
                ' Families without a regular style go into neither the list nor the collection.
                ' Mono: its font list (fontconfig) can name a family twice; the first one is kept.
                If Family.IsStyleAvailable(FontStyle.Regular) AndAlso Not _colFamilies.Contains(Family.Name) Then
                    fdx = .Items.Add(Family.Name)
                    'Zeiger auf FontFamilyobjekt zu jeden Fontnamen
                    _colFamilies.Add(Family, Family.Name, Nothing, Nothing)
                    ' If no family matches the box's font name, nIndex stays 0 and the first
                    ' listed family gets selected.
                    If Family.Name = TextBox.Font.Name Then
                        _FontFamily = Family
                        nIndex = fdx
                    End If
                End If
            Next

            ' Changing the index raises cbFonts_SelectedIndexChanged, which sets
            ' _FontFamilyChanged. ChangeFont returns early here because the size list is still
            ' empty, so the flag stays set until the size combo's selection below triggers the
            ' first real ChangeFont.
            .SelectedIndex = nIndex
        End With

        'SchriftSize
        With cbFontSizes
            .Items.Add("6")
            .Items.Add("8")
            .Items.Add("10")
            .Items.Add("12")
            .Items.Add("14")
            .Items.Add("16")
            .Items.Add("18")
            .Items.Add("20")
            .Items.Add("26")
            .Items.Add("32")
            .Items.Add("48")
            .Items.Add("72")

            'aktueller Font
            _ptSize = TextBox.Font.SizeInPoints
            ' Each list entry covers sizes from the previous cut-off up to its own. Example: 8.25
            ' points is below 9, so index 1 ("8") is chosen, and the resulting
            ' SelectedIndexChanged sets ptSize to 8, resizing the box. Sizes of 73 or more select
            ' nothing and leave _ptSize as read.
            Select Case TextBox.Font.SizeInPoints
                Case Is < 7.0
                    .SelectedIndex = 0
                Case Is < 9.0
                    .SelectedIndex = 1
                Case Is < 11.0
                    .SelectedIndex = 2
                Case Is < 13.0
                    .SelectedIndex = 3
                Case Is < 15.0
                    .SelectedIndex = 4
                Case Is < 17.0
                    .SelectedIndex = 5
                Case Is < 19.0
                    .SelectedIndex = 6
                Case Is < 21.0
                    .SelectedIndex = 7
                Case Is < 27.0
                    .SelectedIndex = 8
                Case Is < 33.0
                    .SelectedIndex = 9
                Case Is < 49.0
                    .SelectedIndex = 10
                Case Is < 73.0
                    .SelectedIndex = 11
                Case Else
                    .SelectedIndex = -1
            End Select
        End With
    End Sub

    Private Sub TextColorSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextColorSelect.Click
        With ColorDialog
            ' With nothing selected the dialog edits the whole control's ForeColor, otherwise only
            ' the selection's colour.
            If TextBox.SelectionLength = 0 Then .Color = TextBox.ForeColor Else .Color = TextBox.SelectionColor
            ' The dialog result is not checked; after Cancel the dialog still holds the starting
            ' colour, so writing it back leaves the text unchanged.
            .ShowDialog()
            If TextBox.SelectionLength = 0 Then TextBox.ForeColor = .Color Else TextBox.SelectionColor = .Color
        End With
    End Sub

    Private Sub tbBold_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbBold.Click
        ' Going through the property keeps the button's checked state and the applied font in step
        ' with the flag.
        Bold = Not _Bold
    End Sub

    Private Sub tbItalic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbItalic.Click
        Italic = Not _Italic
    End Sub

    Private Sub tbStrikeThrough_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbStrikeThrough.Click
        Strikeout = Not _StrikeOut
    End Sub

    Private Sub tbUnderline_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbUnderline.Click
        Underline = Not _Underline
    End Sub

    Private Sub cbFonts_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbFonts.SelectedIndexChanged
        Try
            _FontFamilyChanged = True
            ' The selected item's text is the key into _colFamilies; an index of -1 makes Items
            ' throw, and the empty Catch ignores it.
            FontFamily = _colFamilies(cbFonts.Items(cbFonts.SelectedIndex))
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cbFontSizes_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbFontSizes.SelectedIndexChanged
        Try
            _FontsizeChanged = True
            ptSize = CSng(cbFontSizes.Items(cbFontSizes.SelectedIndex))
        Catch ex As Exception
        End Try
    End Sub


    Public Property Bold() As Boolean
        Get
            Return _Bold
        End Get
        Set(ByVal Value As Boolean)
            _Bold = Value
            ' Syncs the toolbar button when Bold is set from outside the control.
            tbBold.Checked = Value
            ChangeFont()
        End Set
    End Property

    Public Property FontFamily() As FontFamily
        Get
            Return _FontFamily
        End Get
        Set(ByVal Value As FontFamily)
            ' A Nothing family leaves the current family and font untouched.
            If Value Is Nothing Then Exit Property
            _FontStyle = SetFontStyle()

            Dim j As String = CStr(cbFonts.Items(cbFonts.SelectedIndex))


            _FontFamily = Value
            ChangeFont()
        End Set
    End Property
    Public Property Italic() As Boolean
        Get
            Return _Italic
        End Get
        Set(ByVal Value As Boolean)
            _Italic = Value
            tbItalic.Checked = _Italic
            ChangeFont()
        End Set
    End Property
    Public Property Strikeout() As Boolean
        Get
            Return _StrikeOut
        End Get
        Set(ByVal Value As Boolean)
            _StrikeOut = Value
            tbStrikeThrough.Checked = _StrikeOut
            ChangeFont()
        End Set
    End Property
    Public Property Underline() As Boolean
        Get
            Return _Underline
        End Get
        Set(ByVal Value As Boolean)
            _Underline = Value
            tbUnderline.Checked = _Underline
            ChangeFont()
        End Set
    End Property

    Private Sub ChangeFont()
        Dim FontS As Font, NewStyle As FontStyle

        ' The size list is empty until Load fills it, so no font is built before the control is
        ' initialised.
        If cbFontSizes.Items.Count = 0 Then Exit Sub
        NewStyle = SetFontStyle()
        ' Unless the family was just picked in the combo, the selection's own family is kept, so a
        ' style toggle does not change the family of the selected text. SelectionFont is Nothing
        ' when the selection mixes fonts; then the stored family is used.
        If _FontFamilyChanged Then
            _FontFamilyChanged = False
        Else
            If TextBox.SelectionFont IsNot Nothing Then
                _FontFamily = TextBox.SelectionFont.FontFamily
            End If

        End If
        If _FontsizeChanged Then
            _FontsizeChanged = False
        Else
            If TextBox.SelectionFont IsNot Nothing Then
                _ptSize = TextBox.SelectionFont.Size
            End If
        End If


        ' The first Font fixes family, size and unit; the second copies it with the style, and the
        ' first is disposed straight after.
        FontS = New Font(_FontFamily, _ptSize, NewStyle, GraphicsUnit.Point)
        Dim NewFont As New Font(FontS, NewStyle)
        FontS.Dispose()

        ' With no selection the whole control's Font is replaced, otherwise only the selected
        ' text's.
        If TextBox.SelectionLength = 0 Then
            TextBox.Font = NewFont
        Else
            TextBox.SelectionFont = NewFont
        End If
    End Sub
    Public Property ptSize() As Single
        Get
            Return _ptSize
        End Get
        Set(ByVal Value As Single)
            _ptSize = Value
            ChangeFont()
        End Set
    End Property


    ''' <summary>
    ''' Walks all sixteen combinations of the four flags; the result equals Or-ing the styles whose
    ''' flags are set, and Regular when none is. Example: _Bold and _Underline set gives Bold Or
    ''' Underline.
    ''' </summary>
    Private Function SetFontStyle() As FontStyle
        SetFontStyle = Nothing
        If _Bold Then
            If _Italic Then
                If _StrikeOut Then
                    If _Underline Then
                        SetFontStyle = FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout
                    Else
                        SetFontStyle = FontStyle.Bold Or FontStyle.Italic Or FontStyle.Strikeout
                    End If
                Else
                    If _Underline Then
                        SetFontStyle = FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline
                    Else
                        SetFontStyle = FontStyle.Bold Or FontStyle.Italic
                    End If
                End If
            Else ' not fsitalic
                If _StrikeOut Then
                    If _Underline Then
                        SetFontStyle = FontStyle.Bold Or FontStyle.Underline Or FontStyle.Strikeout
                    Else
                        SetFontStyle = FontStyle.Bold Or FontStyle.Strikeout
                    End If
                Else
                    If _Underline Then
                        SetFontStyle = FontStyle.Bold Or FontStyle.Underline
                    Else
                        SetFontStyle = FontStyle.Bold
                    End If
                End If
            End If
        Else ' not FontStyle.Bold
            If _Italic Then
                If _StrikeOut Then
                    If _Underline Then
                        SetFontStyle = FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout
                    Else
                        SetFontStyle = FontStyle.Italic Or FontStyle.Strikeout
                    End If
                Else
                    If _Underline Then
                        SetFontStyle = FontStyle.Italic Or FontStyle.Underline
                    Else
                        SetFontStyle = FontStyle.Italic
                    End If
                End If
            Else
                If _StrikeOut Then
                    If _Underline Then
                        SetFontStyle = FontStyle.Underline Or FontStyle.Strikeout
                    Else
                        SetFontStyle = FontStyle.Strikeout
                    End If
                Else
                    If _Underline Then
                        SetFontStyle = FontStyle.Underline
                    Else
                        SetFontStyle = FontStyle.Regular
                    End If
                End If
            End If
        End If
    End Function

    Private Sub VollbildschirmToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VollbildschirmToolStripButton.Click
        Dim fEditor As New ftexteditor


        With fEditor
            ' The dialog works on a copy of the RTF and takes the group box caption as its title;
            ' its text is copied back only when Cancel is false, and it is disposed on both paths.
            .TextBoxRtf = Me.TextBox.Rtf
            .Title = Me.gbTextBox.Text

            Call fEditor.ShowDialog()
            If Not fEditor.Cancel Then
                Me.TextBox.Rtf = fEditor.TextBoxRtf
            Else
                fEditor.Dispose()
                Exit Sub
            End If
            fEditor.Dispose()

        End With
    End Sub

    Private Sub BackGroundSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BackGroundSelect.Click
        With ColorDialog
            ' Same pattern as the text colour, applied to the background.
            If TextBox.SelectionLength = 0 Then .Color = TextBox.BackColor Else .Color = TextBox.SelectionBackColor
            .ShowDialog()
            If TextBox.SelectionLength = 0 Then TextBox.BackColor = .Color Else TextBox.SelectionBackColor = .Color
        End With
    End Sub



    ''' <summary>
    ''' Lays out by hand: the group box fills the control, the toolbar spans its width at a fixed 30
    ''' pixels, and the text box sits below the toolbar inside the group box frame. Example: a 400
    ''' by 300 control gives a text box at top 50, 389 wide and 243 high.
    ''' </summary>
    Private Sub ucRTFTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            With Me.gbTextBox
                .Height = Me.Height
                .Width = Me.Width
                .Top = 0
                .Left = 0
            End With

            With ToolStripTop
                .Width = gbTextBox.Width
                .Height = 30

            End With

            With Me.TextBox

                .Top = Me.ToolStripTop.Height + 20
                .Width = Me.gbTextBox.Width - 11
                .Height = Me.gbTextBox.Height - Me.ToolStripTop.Height - 27

            End With
        Catch ex As Exception


        End Try
    End Sub

    Public Property rtf As String
        Get
            Return TextBox.Rtf
        End Get
        Set(ByVal value As String)
            ' Strings containing "\rtf1\" load as RTF, anything else as plain text; a header
            ' written as "{\rtf1 " with a space does not match and would show as literal text. A
            ' Nothing value throws at Contains.
            If value.Contains("\rtf1\") Then
                TextBox.Rtf = value
            Else
                TextBox.Text = value
            End If
        End Set
    End Property

    Private Sub EinfügenToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EinfügenToolStripButton.Click
        ' Inserts the clipboard contents at the caret, replacing any selected text.
        Call Me.TextBox.Paste()
    End Sub


    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox.TextChanged

    End Sub
End Class
