''' <summary>
''' Maps rows of the dbo.viwFachdienste view for LINQ to SQL. Each column is exposed as a property
''' whose setter, only when the value actually differs, raises PropertyChanging before storing it
''' and PropertyChanged after, so a change tracker can record edits. fdiid is the primary key and
''' links to many tblBetreuungsnetzPatient rows through pfd_fdiid, while fdi_btnid links to one
''' tblBetreuungsnetz through btnid. The tblBetreuungsnetz setter keeps both sides of that link and
''' the fdi_btnid key in step, and the fdi_btnid setter refuses changes once that reference holds a
''' value.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viwFachdienste")> _
Public Class viwFachdienste
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging raise, so
    ''' nothing is allocated per change, but listeners cannot tell which property is about to
    ''' change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _perName1 As String

    Private _perName2 As String

    Private _fdiid As Integer

    Private _fdi_btnid As System.Nullable(Of Integer)

    Private _perplz As String

    Private _perort As String

    Private _perid As Integer

    Private _tblBetreuungsnetzPatient As System.Data.Linq.EntitySet(Of tblBetreuungsnetzPatient)

    Private _tblBetreuungsnetz As System.Data.Linq.EntityRef(Of tblBetreuungsnetz)

    Public Sub New()
        MyBase.New()
        ' The attach and detach callbacks make adding or removing a patient row also set or clear
        ' that row's viwFachdienste back-reference.
        Me._tblBetreuungsnetzPatient = New System.Data.Linq.EntitySet(Of tblBetreuungsnetzPatient)(AddressOf Me.attach_tblBetreuungsnetzPatient, AddressOf Me.detach_tblBetreuungsnetzPatient)
        ' Leaves the reference without a loaded or assigned value, which is what allows fdi_btnid
        ' to be set directly until the association is first touched.
        Me._tblBetreuungsnetz = Nothing
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perName1", DbType:="VarChar(1000)")> _
    Public Property perName1() As String
        Get
            Return Me._perName1
        End Get
        Set(ByVal value As String)
            ' String.Equals treats two Nothing values as equal, so writing Nothing over Nothing
            ' raises no events.
            If (String.Equals(Me._perName1, value) = False) Then
                Me.SendPropertyChanging()
                Me._perName1 = value
                Me.SendPropertyChanged("perName1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perName2", DbType:="VarChar(255)")> _
    Public Property perName2() As String
        Get
            Return Me._perName2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perName2, value) = False) Then
                Me.SendPropertyChanging()
                Me._perName2 = value
                Me.SendPropertyChanged("perName2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' As the primary key, this value identifies the row to the change tracker and is the ThisKey
    ''' of the patient association below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdiid", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property fdiid() As Integer
        Get
            Return Me._fdiid
        End Get
        Set(ByVal value As Integer)
            If ((Me._fdiid = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._fdiid = value
                Me.SendPropertyChanged("fdiid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_fdi_btnid", DbType:="Int")> _
    Public Property fdi_btnid() As System.Nullable(Of Integer)
        Get
            Return Me._fdi_btnid
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals compares both HasValue and the value, so Nothing over Nothing is not
            ' a change, while Nothing over 5 is.
            If (Me._fdi_btnid.Equals(value) = False) Then
                ' Once the tblBetreuungsnetz reference is loaded or assigned, the key can only
                ' change through that property, so the raw key cannot disagree with the referenced
                ' entity.
                If Me._tblBetreuungsnetz.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._fdi_btnid = value
                Me.SendPropertyChanged("fdi_btnid")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perplz", DbType:="VarChar(20)")> _
    Public Property perplz() As String
        Get
            Return Me._perplz
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perplz, value) = False) Then
                Me.SendPropertyChanging()
                Me._perplz = value
                Me.SendPropertyChanged("perplz")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perort", DbType:="VarChar(255)")> _
    Public Property perort() As String
        Get
            Return Me._perort
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._perort, value) = False) Then
                Me.SendPropertyChanging()
                Me._perort = value
                Me.SendPropertyChanged("perort")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perid", DbType:="int")> _
    Public Property perid() As Integer
        Get
            Return Me._perid
        End Get
        Set(ByVal value As Integer)
            If (Me._perid = value) = False Then
                Me.SendPropertyChanging()
                Me._perid = value
                Me.SendPropertyChanged("perid")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many: holds each tblBetreuungsnetzPatient whose pfd_fdiid equals this row's fdiid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="viwFachdienste_tblBetreuungsnetzPatient", Storage:="_tblBetreuungsnetzPatient", ThisKey:="fdiid", OtherKey:="pfd_fdiid")> _
    Public Property tblBetreuungsnetzPatient() As System.Data.Linq.EntitySet(Of tblBetreuungsnetzPatient)
        Get
            Return Me._tblBetreuungsnetzPatient
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of tblBetreuungsnetzPatient))
            ' Assign replaces the contents of the existing set rather than the set object, so the
            ' callbacks wired in the constructor stay in effect.
            Me._tblBetreuungsnetzPatient.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblBetreuungsnetz_viwFachdienste", Storage:="_tblBetreuungsnetz", ThisKey:="fdi_btnid", OtherKey:="btnid", IsForeignKey:=True)> _
    Public Property tblBetreuungsnetz() As tblBetreuungsnetz
        Get
            Return Me._tblBetreuungsnetz.Entity
        End Get
        Set(ByVal value As tblBetreuungsnetz)
            Dim previousValue As tblBetreuungsnetz = Me._tblBetreuungsnetz.Entity
            ' Also proceeds when nothing has been loaded or assigned yet, so even a first
            ' assignment of Nothing marks the reference as assigned and clears fdi_btnid.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._tblBetreuungsnetz.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing this side first means the row already points at nothing when the
                    ' old parent's collection drops it.
                    Me._tblBetreuungsnetz.Entity = Nothing
                    previousValue.viwFachdienste.Remove(Me)
                End If
                Me._tblBetreuungsnetz.Entity = value
                If (Not (value) Is Nothing) Then
                    value.viwFachdienste.Add(Me)
                    ' Writes the backing field directly; going through the fdi_btnid setter would
                    ' throw, since the reference now holds a value. Example: assigning a network
                    ' with btnid 7 makes fdi_btnid 7, and assigning Nothing makes it Nothing. No
                    ' separate change event is raised for fdi_btnid.
                    Me._fdi_btnid = value.btnid
                Else
                    Me._fdi_btnid = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("tblBetreuungsnetz")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Checks the event's backing delegate so nothing is raised when no listener is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Unlike the changing event, builds fresh args carrying the property name on each
            ' raise.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
        ' The owned set is changing, so this row announces a pending change before pointing the
        ' added patient back at itself.
        Me.SendPropertyChanging()
        entity.viwFachdienste = Me
    End Sub

    Private Sub detach_tblBetreuungsnetzPatient(ByVal entity As tblBetreuungsnetzPatient)
        ' Clears the removed patient's back-reference so it no longer points at this row.
        Me.SendPropertyChanging()
        entity.viwFachdienste = Nothing
    End Sub
End Class
