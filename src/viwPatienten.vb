' Maps each row of the database view dbo.viwPatienten to one object, through LINQ to SQL. Each
' mapped property reads from and writes to the private field named in its Storage setting. LINQ to
' SQL fills those fields directly when it loads a row. A setter call runs four steps in a fixed
' order: compare the new value with the old one, raise PropertyChanging, store the value, then
' raise PropertyChanged with the property name. Raising PropertyChanging before the store gives a
' change tracker the chance to record the old value before it is lost. patid is the only column
' marked as primary key, so it alone gives a row its identity.
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viwPatienten")> _
Partial Public Class viwPatienten
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging raise, so no new object is made per
    ''' set. Its property name is the empty string, so listeners to this event are never told which
    ''' property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _perid As Integer
    
    Private _patName As String
    
    Private _pername3 As String
    
    Private _perfirma1 As String
    
    Private _perfirma2 As String
    
    Private _perfirma3 As String
    
    Private _perplz As String
    
    Private _perplz_pf As String
    
    Private _perstr As String
    
    Private _peradresszusatz As String
    
    Private _perpostfach As String
    
    Private _perort As String
    
    Private _persprache As String
    
    Private _per_lndid As Integer
    
    Private _per_adaid As Integer
    
    Private _perabteilung As String
    
    Private _per_anrid As Integer
    
    ''' <summary>
    ''' This is the first nullable field; Nothing here stands for a database NULL in a column typed
    ''' plain Int.
    ''' </summary>
    Private _per_titid As System.Nullable(Of Integer)
    
    Private _perkommentar As String
    
    Private _permoddate As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A new, unloaded instance holds Date.MinValue here, because a non-nullable Date cannot be
    ''' Nothing.
    ''' </summary>
    Private _perinsertdate As Date
    
    Private _perinsertuser As String
    
    Private _patNummer As String
    
    Private _patIstWeiblich As Boolean
    
    Private _patAbgerechnet As System.Nullable(Of Boolean)
    
    Private _patErstkontakt As System.Nullable(Of Date)
    
    Private _pataktiv As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' This field backs the only primary-key column in the class.
    ''' </summary>
    Private _patid As Integer
    
    Private _pat_vmaidVV As Integer
    
    Private _pat_vmaidPV As Integer
    
    ''' <summary>
    ''' All fields keep their type defaults: 0 for Integer, Nothing for String and Nullable, False
    ''' for Boolean, and Date.MinValue for Date. LINQ to SQL needs this parameterless constructor to
    ''' create instances, and then fills the fields itself.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This is a NOT NULL integer column but not the key, so two objects may share a perid value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perid", DbType:="Int NOT NULL")> _
    Public Property perid() As Integer
        Get
            Return Me._perid
        End Get
        Set
            ' The value comparison makes the setter silent when nothing changes. With perid = 5,
            ' setting 5 raises no events. Setting 6 raises PropertyChanging, stores 6, then raises
            ' PropertyChanged("perid").
            If ((Me._perid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._perid = value
                Me.SendPropertyChanged("perid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The declared length of 1257 characters is not checked in the setter. A longer string is
    ''' accepted here, and any length limit applies only at the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patName", DbType:="VarChar(1257)")> _
    Public Property patName() As String
        Get
            Return Me._patName
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' case matters. Nothing to Nothing raises no events. Nothing to "" does raise them, as
            ' does "meier" to "Meier".
            If (String.Equals(Me._patName, value) = false) Then
                Me.SendPropertyChanging
                Me._patName = value
                Me.SendPropertyChanged("patName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pername3", DbType:="VarChar(1000)")> _
    Public Property pername3() As String
        Get
            Return Me._pername3
        End Get
        Set
            If (String.Equals(Me._pername3, value) = false) Then
                Me.SendPropertyChanging
                Me._pername3 = value
                Me.SendPropertyChanged("pername3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perfirma1", DbType:="VarChar(255)")> _
    Public Property perfirma1() As String
        Get
            Return Me._perfirma1
        End Get
        Set
            If (String.Equals(Me._perfirma1, value) = false) Then
                Me.SendPropertyChanging
                Me._perfirma1 = value
                Me.SendPropertyChanged("perfirma1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perfirma2", DbType:="VarChar(255)")> _
    Public Property perfirma2() As String
        Get
            Return Me._perfirma2
        End Get
        Set
            If (String.Equals(Me._perfirma2, value) = false) Then
                Me.SendPropertyChanging
                Me._perfirma2 = value
                Me.SendPropertyChanged("perfirma2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perfirma3", DbType:="VarChar(255)")> _
    Public Property perfirma3() As String
        Get
            Return Me._perfirma3
        End Get
        Set
            If (String.Equals(Me._perfirma3, value) = false) Then
                Me.SendPropertyChanging
                Me._perfirma3 = value
                Me.SendPropertyChanged("perfirma3")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' At VarChar(20) this is much narrower than the other address text columns, but the setter
    ''' enforces no length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perplz", DbType:="VarChar(20)")> _
    Public Property perplz() As String
        Get
            Return Me._perplz
        End Get
        Set
            If (String.Equals(Me._perplz, value) = false) Then
                Me.SendPropertyChanging
                Me._perplz = value
                Me.SendPropertyChanged("perplz")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This column has the same width and the same setter logic as perplz, but it is a separate
    ''' column with its own backing field and change notice.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perplz_pf", DbType:="VarChar(20)")> _
    Public Property perplz_pf() As String
        Get
            Return Me._perplz_pf
        End Get
        Set
            If (String.Equals(Me._perplz_pf, value) = false) Then
                Me.SendPropertyChanging
                Me._perplz_pf = value
                Me.SendPropertyChanged("perplz_pf")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perstr", DbType:="VarChar(255)")> _
    Public Property perstr() As String
        Get
            Return Me._perstr
        End Get
        Set
            If (String.Equals(Me._perstr, value) = false) Then
                Me.SendPropertyChanging
                Me._perstr = value
                Me.SendPropertyChanged("perstr")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_peradresszusatz", DbType:="VarChar(255)")> _
    Public Property peradresszusatz() As String
        Get
            Return Me._peradresszusatz
        End Get
        Set
            If (String.Equals(Me._peradresszusatz, value) = false) Then
                Me.SendPropertyChanging
                Me._peradresszusatz = value
                Me.SendPropertyChanged("peradresszusatz")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perpostfach", DbType:="VarChar(255)")> _
    Public Property perpostfach() As String
        Get
            Return Me._perpostfach
        End Get
        Set
            If (String.Equals(Me._perpostfach, value) = false) Then
                Me.SendPropertyChanging
                Me._perpostfach = value
                Me.SendPropertyChanged("perpostfach")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perort", DbType:="VarChar(255)")> _
    Public Property perort() As String
        Get
            Return Me._perort
        End Get
        Set
            If (String.Equals(Me._perort, value) = false) Then
                Me.SendPropertyChanging
                Me._perort = value
                Me.SendPropertyChanged("perort")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_persprache", DbType:="VarChar(255)")> _
    Public Property persprache() As String
        Get
            Return Me._persprache
        End Get
        Set
            If (String.Equals(Me._persprache, value) = false) Then
                Me.SendPropertyChanging
                Me._persprache = value
                Me.SendPropertyChanged("persprache")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Like every non-nullable Integer here, this property reads 0 until it is loaded or set, with
    ''' no way to tell a stored 0 from an unset value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_lndid", DbType:="Int NOT NULL")> _
    Public Property per_lndid() As Integer
        Get
            Return Me._per_lndid
        End Get
        Set
            If ((Me._per_lndid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._per_lndid = value
                Me.SendPropertyChanged("per_lndid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_adaid", DbType:="Int NOT NULL")> _
    Public Property per_adaid() As Integer
        Get
            Return Me._per_adaid
        End Get
        Set
            If ((Me._per_adaid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._per_adaid = value
                Me.SendPropertyChanged("per_adaid")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perabteilung", DbType:="VarChar(255)")> _
    Public Property perabteilung() As String
        Get
            Return Me._perabteilung
        End Get
        Set
            If (String.Equals(Me._perabteilung, value) = false) Then
                Me.SendPropertyChanging
                Me._perabteilung = value
                Me.SendPropertyChanged("perabteilung")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_anrid", DbType:="Int NOT NULL")> _
    Public Property per_anrid() As Integer
        Get
            Return Me._per_anrid
        End Get
        Set
            If ((Me._per_anrid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._per_anrid = value
                Me.SendPropertyChanged("per_anrid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is typed Int without NOT NULL, so it is exposed as Nullable(Of Integer), and a
    ''' database NULL arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_per_titid", DbType:="Int")> _
    Public Property per_titid() As System.Nullable(Of Integer)
        Get
            Return Me._per_titid
        End Get
        Set
            ' The doubled "= false) = true" test means simply "not equal". Nullable.Equals treats
            ' two Nothing values as equal, and treats Nothing and 0 as different. So changing
            ' Nothing to 0 raises both events, while setting Nothing again raises none.
            If ((Me._per_titid.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._per_titid = value
                Me.SendPropertyChanged("per_titid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the widest column, at VarChar(8000). It still uses the same ordinal, null-aware
    ''' comparison, so a long comment that is set again unchanged raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perkommentar", DbType:="VarChar(8000)")> _
    Public Property perkommentar() As String
        Get
            Return Me._perkommentar
        End Get
        Set
            If (String.Equals(Me._perkommentar, value) = false) Then
                Me.SendPropertyChanging
                Me._perkommentar = value
                Me.SendPropertyChanged("perkommentar")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The name hints at a date, but the mapped type is a nullable Int. Values are stored and
    ''' compared as integers, with no date conversion here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_permoddate", DbType:="Int")> _
    Public Property permoddate() As System.Nullable(Of Integer)
        Get
            Return Me._permoddate
        End Get
        Set
            If ((Me._permoddate.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._permoddate = value
                Me.SendPropertyChanged("permoddate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Date equality compares ticks only and ignores Kind. So setting the same instant marked as
    ''' Local instead of Unspecified counts as no change and raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perinsertdate", DbType:="DateTime NOT NULL")> _
    Public Property perinsertdate() As Date
        Get
            Return Me._perinsertdate
        End Get
        Set
            ' On a new instance, setting Date.MinValue matches the default and raises nothing.
            If ((Me._perinsertdate = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._perinsertdate = value
                Me.SendPropertyChanged("perinsertdate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_perinsertuser", DbType:="VarChar(100)")> _
    Public Property perinsertuser() As String
        Get
            Return Me._perinsertuser
        End Get
        Set
            If (String.Equals(Me._perinsertuser, value) = false) Then
                Me.SendPropertyChanging
                Me._perinsertuser = value
                Me.SendPropertyChanged("perinsertuser")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the only string column marked CanBeNull:=false, so LINQ to SQL treats it as
    ''' non-nullable. The setter itself still accepts Nothing and raises the events for it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patNummer", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)> _
    Public Property patNummer() As String
        Get
            Return Me._patNummer
        End Get
        Set
            If (String.Equals(Me._patNummer, value) = false) Then
                Me.SendPropertyChanging
                Me._patNummer = value
                Me.SendPropertyChanged("patNummer")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The Bit NOT NULL column maps to a plain Boolean, so a new instance reads False until it is
    ''' loaded.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patIstWeiblich", DbType:="Bit NOT NULL")> _
    Public Property patIstWeiblich() As Boolean
        Get
            Return Me._patIstWeiblich
        End Get
        Set
            ' As with the integers, the Boolean comparison means that setting False on a fresh
            ' instance raises no events.
            If ((Me._patIstWeiblich = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._patIstWeiblich = value
                Me.SendPropertyChanged("patIstWeiblich")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The nullable Bit gives three states: True, False, and Nothing for a database NULL. Only a
    ''' move between two different states raises events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patAbgerechnet", DbType:="Bit")> _
    Public Property patAbgerechnet() As System.Nullable(Of Boolean)
        Get
            Return Me._patAbgerechnet
        End Get
        Set
            If ((Me._patAbgerechnet.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._patAbgerechnet = value
                Me.SendPropertyChanged("patAbgerechnet")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This works like perinsertdate, but the column allows NULL. Nothing and any date count as
    ''' different values, while two Nothing values count as equal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patErstkontakt", DbType:="DateTime")> _
    Public Property patErstkontakt() As System.Nullable(Of Date)
        Get
            Return Me._patErstkontakt
        End Get
        Set
            If ((Me._patErstkontakt.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._patErstkontakt = value
                Me.SendPropertyChanged("patErstkontakt")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' pataktiv has the same three-state handling as patAbgerechnet: Nothing and False are
    ''' different values, so moving from one to the other raises both events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pataktiv", DbType:="Bit")> _
    Public Property pataktiv() As System.Nullable(Of Boolean)
        Get
            Return Me._pataktiv
        End Get
        Set
            If ((Me._pataktiv.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._pataktiv = value
                Me.SendPropertyChanged("pataktiv")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsPrimaryKey makes patid the identity LINQ to SQL uses to tell tracked rows apart, since no
    ''' other column here carries that flag. UpdateCheck.Never keeps this column out of the
    ''' optimistic-concurrency comparison when rows are updated or deleted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_patid", DbType:="int NOT NULL", IsPrimaryKey:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property patid() As Integer
        Get
            Return Me._patid
        End Get
        Set
            ' The setter has no special case for the key. Changing patid raises the same events as
            ' any other column.
            If ((Me._patid = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._patid = value
                Me.SendPropertyChanged("patid")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' With UpdateCheck.WhenChanged, this column joins the concurrency comparison only if its value
    ''' was changed on this instance. The other columns without an UpdateCheck setting use the
    ''' default, Always.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vmaidVV", DbType:="INT NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)> _
    Public Property pat_vmaidVV() As Integer
        Get
            Return Me._pat_vmaidVV
        End Get
        Set
            ' A change detected here is what makes WhenChanged include this column in the
            ' concurrency comparison.
            If ((Me._pat_vmaidVV = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pat_vmaidVV = value
                Me.SendPropertyChanged("pat_vmaidVV")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This column has the same mapping and concurrency rule as pat_vmaidVV. The two are separate
    ''' NOT NULL integers with independent change notices.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pat_vmaidPV", DbType:="INT NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.WhenChanged)> _
    Public Property pat_vmaidPV() As Integer
        Get
            Return Me._pat_vmaidPV
        End Get
        Set
            If ((Me._pat_vmaidPV = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._pat_vmaidPV = value
                Me.SendPropertyChanged("pat_vmaidPV")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners receive the shared args with an empty property name, so they can only learn that
    ''' some property on this object is about to change.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    ''' <summary>
    ''' Unlike PropertyChanging, each raise of this event names the property that changed, so a
    ''' listener can refresh just that value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field that Visual Basic creates for the event.
    ''' Checking it for Nothing skips the raise when no handler is attached. Because the method is
    ''' Overridable, a derived class can change or add to the notice that every setter sends before
    ''' it stores a value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' A new args object is built on each call so that it carries the property name passed by the
    ''' setter. Setters call this only after the field is stored, so handlers reading the property
    ''' see the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
