' Extends a text combo box with an integer ID per entry. Each entry is kept in a Collection of
' valueItem records keyed by the ID as a string and mapped to 1-based list positions. SelectedID
' translates between these IDs and the base SelectedIndex in both directions, and GetItem does the
' lookup. The null settings and InternalList are only stored here, and InitCB is an empty
' overridable hook.
Imports System
Public Class cb_null_value
    Inherits Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
#Region "--------------------------------------- Eigenschaften"
    Private _SelectedID As Integer
    Private _Nullable As Boolean
    Private _NullText As String
    Private _NullID As Integer
    Public InternalList As List(Of Integer)

    Public colItems As Collection
#End Region

    Public Property Nullable() As Boolean
        Get
            Return _Nullable
        End Get
        Set(ByVal value As Boolean)
            _Nullable = value
        End Set
    End Property

    Public Property SelectedID() As Integer
        Get
            ' colItems positions are 1-based, so SelectedIndex 0 reads item 1. Before InitCB fills
            ' colItems, the stored ID is kept; after it, no selection gives 0.
            If colItems IsNot Nothing And MyBase.SelectedIndex > -1 Then
                Dim obj As valueItem = GetItem(MyBase.SelectedIndex + 1)
                _SelectedID = obj.cbID
            ElseIf colItems IsNot Nothing Then
                _SelectedID = 0
            End If
            Return _SelectedID
        End Get
        Set(ByVal Value As Integer)
            _SelectedID = Value
            If colItems IsNot Nothing Then
                Try
                    ' This looks the item up by key, using the ID as text. An unknown ID throws
                    ' and is swallowed, so the selection stays unchanged while _SelectedID still
                    ' holds the new value.
                    Dim obj As valueItem = GetItem(CStr(Value))
                    MyBase.SelectedIndex = obj.cbPosition - 1
                Catch
                End Try
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection.Item accepts either a position or a key. A numeric index therefore reads by
    ''' 1-based position, and a string reads by key.
    ''' </summary>
    Public Function GetItem(Of IndexType)(ByVal Index As IndexType) As cb_null_value.valueItem
        If colItems IsNot Nothing Then
            Return colItems.item(Index)
        End If
    End Function
    ''' <summary>
    ''' Returns the 1-based position of the first entry equal to _SelectedID. With no match it
    ''' returns the entry count, which is 0 for an empty list.
    ''' </summary>
    Private Function _InternalListSearch() As Integer
        Dim listcount As Integer = 0
        For Each listentry As Integer In InternalList
            listcount += 1
            If listentry = _SelectedID Then
                Return listcount
            End If
        Next
        Return listcount
    End Function
    Public Property NullText() As String
        Get
            Return _NullText
        End Get
        Set(ByVal value As String)
            _NullText = value
        End Set
    End Property
    ''' <summary>
    ''' cbPosition is 1-based, one more than the matching SelectedIndex.
    ''' </summary>
    Public Structure valueItem
        Public cbPosition As Integer
        Public cbID As Integer
    End Structure

    Public Property NullID() As Integer
        Get
            Return _NullID
        End Get
        Set(ByVal value As Integer)
            _NullID = value
        End Set
    End Property

    Public Overridable Sub InitCB()

    End Sub
End Class
