' Maps one row of dbo.tblParameter to an object with an identity key, two required text columns,
' four optional text values, two integer, two floating-point and two Boolean values, a default
' flag and a nullable visibility flag. A LINQ to SQL DataContext loads the private fields named in
' each Storage setting directly, while code that changes a property goes through a setter that
' raises PropertyChanging before the write and PropertyChanged after it, and only when the new
' value differs from the stored one. The class declares no associations, so the constructor wires
' nothing and a change here updates no other entity.
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblParameter")> _
Public Class tblParameter
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' raise, so listeners learn that this row is about to change but not which column.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _parid As Integer

    Private _parBeschreibung As String

    Private _parBereich As String

    Private _parName As String

    Private _parStringValue1 As String

    Private _parStringValue2 As String

    Private _parStringValue3 As String

    Private _parStringValue4 As String

    Private _parint1 As Integer

    Private _parint2 As Integer

    Private _parfloat1 As Double

    Private _parfloat2 As Double

    Private _parbool1 As Boolean

    Private _parbool2 As Boolean

    Private _parDefault As Boolean

    ''' <summary>
    ''' The only column here that can hold no value; Nothing stands apart from both True and False.
    ''' </summary>
    Private _parVisible As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns this key, and AutoSync.OnInsert copies it back after an insert, so a
    ''' new, unsaved object holds 0 here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parid", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property parid() As Integer
        Get
            Return Me._parid
        End Get
        Set(ByVal value As Integer)
            ' The guard skips both events when the value is unchanged, so assigning the current
            ' value leaves the row unmodified; every setter below uses the same test.
            If ((Me._parid = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parid = value
                Me.SendPropertyChanged("parid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Without an UpdateCheck setting this column uses the default UpdateCheck.Always, so its
    ''' original value takes part in every optimistic concurrency check of an update; the same holds
    ''' for every column here except parVisible.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parBeschreibung", DbType:="VarChar(1000)")> _
    Public Property parBeschreibung() As String
        Get
            Return Me._parBeschreibung
        End Get
        Set(ByVal value As String)
            ' String.Equals compares ordinally and counts two Nothing values as equal, so a change
            ' in letter case alone, such as "a" to "A", raises both events.
            If (String.Equals(Me._parBeschreibung, value) = False) Then
                Me.SendPropertyChanging()
                Me._parBeschreibung = value
                Me.SendPropertyChanged("parBeschreibung")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False declares the mapped column non-nullable to match its NOT NULL type, so
    ''' parBereich, like parName below, needs a value before the row is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parBereich", DbType:="VarChar(255) NOT NULL", CanBeNull:=False)> _
    Public Property parBereich() As String
        Get
            Return Me._parBereich
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parBereich, value) = False) Then
                Me.SendPropertyChanging()
                Me._parBereich = value
                Me.SendPropertyChanged("parBereich")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parName", DbType:="VarChar(255) NOT NULL", CanBeNull:=False)> _
    Public Property parName() As String
        Get
            Return Me._parName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parName, value) = False) Then
                Me.SendPropertyChanging()
                Me._parName = value
                Me.SendPropertyChanged("parName")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue1", DbType:="VarChar(1000)")> _
    Public Property parStringValue1() As String
        Get
            Return Me._parStringValue1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue1, value) = False) Then
                Me.SendPropertyChanging()
                Me._parStringValue1 = value
                Me.SendPropertyChanged("parStringValue1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue2", DbType:="VarChar(1000)")> _
    Public Property parStringValue2() As String
        Get
            Return Me._parStringValue2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue2, value) = False) Then
                Me.SendPropertyChanging()
                Me._parStringValue2 = value
                Me.SendPropertyChanged("parStringValue2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue3", DbType:="VarChar(1000)")> _
    Public Property parStringValue3() As String
        Get
            Return Me._parStringValue3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue3, value) = False) Then
                Me.SendPropertyChanging()
                Me._parStringValue3 = value
                Me.SendPropertyChanged("parStringValue3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parStringValue4", DbType:="VarChar(1000)")> _
    Public Property parStringValue4() As String
        Get
            Return Me._parStringValue4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._parStringValue4, value) = False) Then
                Me.SendPropertyChanging()
                Me._parStringValue4 = value
                Me.SendPropertyChanged("parStringValue4")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL maps to a plain Integer, so a value never set reads as 0 rather than as
    ''' missing; parint2 works the same way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parint1", DbType:="Int NOT NULL")> _
    Public Property parint1() As Integer
        Get
            Return Me._parint1
        End Get
        Set(ByVal value As Integer)
            If ((Me._parint1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parint1 = value
                Me.SendPropertyChanged("parint1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parint2", DbType:="Int NOT NULL")> _
    Public Property parint2() As Integer
        Get
            Return Me._parint2
        End Get
        Set(ByVal value As Integer)
            If ((Me._parint2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parint2 = value
                Me.SendPropertyChanged("parint2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parfloat1", DbType:="Float NOT NULL")> _
    Public Property parfloat1() As Double
        Get
            Return Me._parfloat1
        End Get
        Set(ByVal value As Double)
            ' The = test on Double never holds for NaN, so assigning NaN raises both events every
            ' time, even when the field already holds NaN; 0.0 and -0.0 compare equal and raise
            ' nothing.
            If ((Me._parfloat1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parfloat1 = value
                Me.SendPropertyChanged("parfloat1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parfloat2", DbType:="Float NOT NULL")> _
    Public Property parfloat2() As Double
        Get
            Return Me._parfloat2
        End Get
        Set(ByVal value As Double)
            If ((Me._parfloat2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parfloat2 = value
                Me.SendPropertyChanged("parfloat2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parbool1", DbType:="Bit NOT NULL")> _
    Public Property parbool1() As Boolean
        Get
            Return Me._parbool1
        End Get
        Set(ByVal value As Boolean)
            If ((Me._parbool1 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parbool1 = value
                Me.SendPropertyChanged("parbool1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parbool2", DbType:="Bit NOT NULL")> _
    Public Property parbool2() As Boolean
        Get
            Return Me._parbool2
        End Get
        Set(ByVal value As Boolean)
            If ((Me._parbool2 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parbool2 = value
                Me.SendPropertyChanged("parbool2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parDefault", DbType:="Bit NOT NULL")> _
    Public Property parDefault() As Boolean
        Get
            Return Me._parDefault
        End Get
        Set(ByVal value As Boolean)
            If ((Me._parDefault = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._parDefault = value
                Me.SendPropertyChanged("parDefault")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other columns here, this one uses UpdateCheck.WhenChanged, so it enters the
    ''' concurrency check of an update only when it was modified.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_parVisible", DbType:="BIT", UpdateCheck:=UpdateCheck.WhenChanged)> _
    Public Property parVisible() As System.Nullable(Of Boolean)
        Get
            Return Me._parVisible
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nullable Equals counts two empty values as equal and an empty value as different
            ' from False, so going from Nothing to False raises both events.
            If (Me._parVisible.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._parVisible = value
                Me.SendPropertyChanged("parVisible")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before each write so change tracking can capture original values; checking the
    ''' backing delegate first skips the raise when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Each raise builds a new args object carrying the changed property's name, which is
            ' how listeners tell the columns apart.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
