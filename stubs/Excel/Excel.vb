' Stand-in for Excel's interop (Microsoft.Office.Interop.Excel), which needs Excel itself: the
' workbook keeps the cells it is given, and when the application is made visible or a workbook is
' saved, each sheet is written as a tab-separated text file that a run can read: on SaveAs to the
' file name given (with ".txt" added), on Visible = True to "<workbook name>.txt" beside the program.
' Formatting (fonts, alignment, widths, panes, colours) is accepted and has no effect.

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks() As Workbooks
        Public ReadOnly Property ActiveWindow() As New Window
        Public Property StandardFont() As String = "Arial"
        Public Property StandardFontSize() As Double = 10
        Private _visible As Boolean

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If value Then
                    For Each book In Workbooks.Items
                        book.WriteTo(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, book.Name))
                    Next
                End If
            End Set
        End Property

        ''' <summary>
        ''' Empty in this stub, whereas Excel's Quit ends the Excel application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Items As New List(Of Workbook)
        Private ReadOnly _application As Application

        Friend Sub New(ByVal application As Application)
            _application = application
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Items.Count
            End Get
        End Property

        ''' <summary>
        ''' The template argument is ignored and every new workbook starts with one blank sheet,
        ''' whereas Excel builds the workbook from the given template.
        ''' </summary>
        Public Function Add(Optional ByVal template As Object = Nothing) As Workbook
            Dim book As New Workbook("Mappe" & (Items.Count + 1), _application)
            Items.Add(book)
            _application.ActiveWindow.Sheet = book.Worksheets.Items(0)
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Name() As String
        Public ReadOnly Property Worksheets() As Sheets

        Friend Sub New(ByVal name As String, ByVal application As Application)
            Me.Name = name
            Worksheets = New Sheets(application)
            Worksheets.Add()
        End Sub

        Public Sub SaveAs(ByVal Filename As Object, ParamArray rest As Object())
            ' Only the file name is used; the file-format and other SaveAs arguments are ignored.
            WriteTo(CStr(Filename))
        End Sub

        ''' <summary>
        ''' Empty in this stub. Unlike Excel, where Close removes the workbook, the workbook stays
        ''' in Workbooks.Items here, and its SaveChanges argument has no effect, so a later Visible
        ''' = True still writes its sheets.
        ''' </summary>
        Public Sub Close(ParamArray rest As Object())
        End Sub

        ''' <summary>Writes each sheet to "basePath.txt", further sheets to "basePath-<sheet name>.txt".</summary>
        Friend Sub WriteTo(ByVal basePath As String)
            For i As Integer = 0 To Worksheets.Items.Count - 1
                Dim sheet = Worksheets.Items(i)
                Dim path = basePath & If(i = 0, "", "-" & sheet.Name) & ".txt"
                IO.File.WriteAllText(path, sheet.ToText, New System.Text.UTF8Encoding(False))
            Next
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly Items As New List(Of Worksheet)
        Private ReadOnly _application As Application

        Friend Sub New(ByVal application As Application)
            _application = application
        End Sub

        ''' <summary>Adds a sheet in front of the others, as Excel does, and makes it the active one.</summary>
        Public Function Add(ParamArray rest As Object()) As Worksheet
            ' The Before, After, Count and Type arguments are ignored here, and one sheet is
            ' always added at the front, whereas Excel uses them to place and count the new
            ' sheets.
            Dim sheet As New Worksheet("Tabelle" & (Items.Count + 1))
            Items.Insert(0, sheet)
            _application.ActiveWindow.Sheet = sheet
            Return sheet
        End Function
    End Class

    Public Class Worksheet
        Public Property Name() As String
        Friend ReadOnly Values As New Dictionary(Of Point, Object)

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ''' <summary>All cells; Cells(row, column) is one of them.</summary>
        Public ReadOnly Property Cells() As Range
            Get
                Return New Range(Me, 1, 1, Integer.MaxValue, Integer.MaxValue)
            End Get
        End Property

        ''' <summary>A range in A1 notation, such as "A1" or "A1:Z1".</summary>
        Public Function Range(ByVal cell1 As Object, Optional ByVal cell2 As Object = Nothing) As Range
            Dim address = CStr(cell1) & If(cell2 Is Nothing, "", ":" & CStr(cell2))
            Dim parts = address.Split(":"c)
            Dim first = ParseAddress(parts(0)), last = ParseAddress(parts(parts.Length - 1))
            Return New Range(Me, first.Y, first.X, last.Y, last.X)
        End Function

        Private Shared Function ParseAddress(ByVal address As String) As Point
            Dim col As Integer = 0, i As Integer = 0
            address = address.Replace("$", "").ToUpperInvariant
            While i < address.Length AndAlso Char.IsLetter(address(i))
                col = col * 26 + (AscW(address(i)) - AscW("A"c) + 1)
                i += 1
            End While
            Return New Point(col, CInt(address.Substring(i)))
        End Function

        ''' <summary>The used cells as tab-separated lines, row 1 first.</summary>
        Friend Function ToText() As String
            If Values.Count = 0 Then Return ""
            Dim rows = Values.Keys.Max(Function(p) p.Y), cols = Values.Keys.Max(Function(p) p.X)
            Dim sb As New System.Text.StringBuilder
            For r As Integer = 1 To rows
                Dim line As New List(Of String)
                For c As Integer = 1 To cols
                    Dim v As Object = Nothing
                    Values.TryGetValue(New Point(c, r), v)
                    line.Add(Convert.ToString(v).Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " "))
                Next
                sb.AppendLine(String.Join(vbTab, line))
            Next
            Return sb.ToString
        End Function
    End Class

    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _row1, _col1, _row2, _col2 As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            _sheet = sheet
            _row1 = row1 : _col1 = col1 : _row2 = row2 : _col2 = col2
        End Sub

        ''' <summary>The cell at (row, column) counted from this range's first cell; setting it
        ''' sets that cell's value.</summary>
        Default Public Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
            Get
                ' A missing ColumnIndex means column 1 of the given row here; in Excel a single
                ' index into a multi-column range counts cells left to right and then down, so
                ' Range("A1:C3").Item(2) is B1 there but A2 here.
                Dim r = _row1 + CInt(RowIndex) - 1, c = _col1 + CInt(If(ColumnIndex, 1)) - 1
                Return New Range(_sheet, r, c, r, c)
            End Get
            Set(ByVal value As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        ''' <summary>The first cell's value; setting it fills every cell of the range.</summary>
        Public Property Value() As Object
            Get
                ' Excel returns a two-dimensional array of values for a range of several cells;
                ' this stub always returns only the first cell's value.
                Dim v As Object = Nothing
                _sheet.Values.TryGetValue(New Point(_col1, _row1), v)
                Return v
            End Get
            Set(ByVal v As Object)
                If TypeOf v Is Range Then v = CType(v, Range).Value
                For r As Integer = _row1 To _row2
                    For c As Integer = _col1 To _col2
                        _sheet.Values(New Point(c, r)) = v
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property EntireColumn() As Range
            Get
                Return New Range(_sheet, 1, _col1, Integer.MaxValue, _col2)
            End Get
        End Property

        Public ReadOnly Property EntireRow() As Range
            Get
                Return New Range(_sheet, _row1, 1, _row2, Integer.MaxValue)
            End Get
        End Property

        Public Property VerticalAlignment() As Object
        Public Property HorizontalAlignment() As Object
        Public Property ColumnWidth() As Object
        Public ReadOnly Property Interior() As New Interior
        Public ReadOnly Property Font() As New Font

        Public Function AutoFit() As Object
            Return Nothing
        End Function

        Public Function [Select]() As Object
            Return Nothing
        End Function
    End Class

    Public Class Interior
        Public Property Pattern() As Object
        Public Property PatternColorIndex() As Object
        Public Property Color() As Object
        Public Property TintAndShade() As Object
        Public Property PatternTintAndShade() As Object
    End Class

    Public Class Font
        Public Property Name() As Object
        Public Property Size() As Object
        Public Property Bold() As Object
    End Class

    Public Class Window
        Friend Sheet As Worksheet
        Public Property SplitRow() As Integer
        Public Property SplitColumn() As Integer
        Public Property FreezePanes() As Boolean

        ''' <summary>What was last selected; the stand-in hands out the active sheet's first row.</summary>
        Public ReadOnly Property Selection() As Object
            Get
                Return New Range(Sheet, 1, 1, 1, Integer.MaxValue)
            End Get
        End Property
    End Class

End Namespace
