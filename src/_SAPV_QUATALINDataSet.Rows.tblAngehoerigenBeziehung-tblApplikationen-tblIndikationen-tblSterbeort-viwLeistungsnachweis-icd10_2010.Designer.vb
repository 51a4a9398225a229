Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblAngehoerigenBeziehungRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAngehoerigenBeziehung As tblAngehoerigenBeziehungDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property astaktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAngehoerigenBeziehung.astaktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte astaktiv in Tabelle tblAngehoerigenBeziehung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAngehoerigenBeziehung.astaktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsastTextNull() As Boolean
            Return Me.IsNull(Me.tabletblAngehoerigenBeziehung.astTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetastTextNull()
            Me(Me.tabletblAngehoerigenBeziehung.astTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsastaktivNull() As Boolean
            Return Me.IsNull(Me.tabletblAngehoerigenBeziehung.astaktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetastaktivNull()
            Me(Me.tabletblAngehoerigenBeziehung.astaktivColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblApplikationenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblApplikationen As tblApplikationenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblApplikationen = CType(Me.Table,tblApplikationenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appid() As Integer
            Get
                Return CType(Me(Me.tabletblApplikationen.appidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblApplikationen.appidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appname() As String
            Get
                Return CType(Me(Me.tabletblApplikationen.appnameColumn),String)
            End Get
            Set
                Me(Me.tabletblApplikationen.appnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblRoteListeLightRows() As tblRoteListeLightRow()
            If (Me.Table.ChildRelations("tblApplikationen_tblRoteListeLight") Is Nothing) Then
                Return New tblRoteListeLightRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblApplikationen_tblRoteListeLight")),tblRoteListeLightRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblIndikationenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblIndikationen As tblIndikationenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblIndikationen = CType(Me.Table,tblIndikationenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indid() As Integer
            Get
                Return CType(Me(Me.tabletblIndikationen.indidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblIndikationen.indidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indname() As String
            Get
                Return CType(Me(Me.tabletblIndikationen.indnameColumn),String)
            End Get
            Set
                Me(Me.tabletblIndikationen.indnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblRoteListeLightRows() As tblRoteListeLightRow()
            If (Me.Table.ChildRelations("tblIndikationen_tblRoteListeLight") Is Nothing) Then
                Return New tblRoteListeLightRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblIndikationen_tblRoteListeLight")),tblRoteListeLightRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblSterbeortRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSterbeort As tblSterbeortDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSterbeort = CType(Me.Table,tblSterbeortDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stoid() As Integer
            Get
                Return CType(Me(Me.tabletblSterbeort.stoidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSterbeort.stoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stoname() As String
            Get
                Return CType(Me(Me.tabletblSterbeort.stonameColumn),String)
            End Get
            Set
                Me(Me.tabletblSterbeort.stonameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class viwLeistungsnachweisRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwLeistungsnachweis As viwLeistungsnachweisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwLeistungsnachweis = CType(Me.Table,viwLeistungsnachweisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zeit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.ZeitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zeit in Tabelle viwLeistungsnachweis ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.ZeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vozID() As Integer
            Get
                Return CType(Me(Me.tableviwLeistungsnachweis.vozIDColumn),Integer)
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.vozIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwLeistungsnachweis ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.perName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwLeistungsnachweis ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.perName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle viwLeistungsnachweis ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.perstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perort() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.perortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perort in Tabelle viwLeistungsnachweis ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.perortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perplz() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.perplzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz in Tabelle viwLeistungsnachweis ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.perplzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patGeburtstag() As Date
            Get
                Return CType(Me(Me.tableviwLeistungsnachweis.patGeburtstagColumn),Date)
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.patGeburtstagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gkvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.gkvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvName in Tabelle viwLeistungsnachweis ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.gkvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patVersichertennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungsnachweis.patVersichertennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patVersichertennummer in Tabelle viwLeistungsnachweis i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungsnachweis.patVersichertennummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeitNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.ZeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeitNull()
            Me(Me.tableviwLeistungsnachweis.ZeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.perName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName1Null()
            Me(Me.tableviwLeistungsnachweis.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.perName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName2Null()
            Me(Me.tableviwLeistungsnachweis.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.perstrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperstrNull()
            Me(Me.tableviwLeistungsnachweis.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperortNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.perortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperortNull()
            Me(Me.tableviwLeistungsnachweis.perortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperplzNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.perplzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperplzNull()
            Me(Me.tableviwLeistungsnachweis.perplzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgkvNameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.gkvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgkvNameNull()
            Me(Me.tableviwLeistungsnachweis.gkvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatVersichertennummerNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungsnachweis.patVersichertennummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatVersichertennummerNull()
            Me(Me.tableviwLeistungsnachweis.patVersichertennummerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class icd10_2010Row
        Inherits Global.System.Data.DataRow
        
        Private tableicd10_2010 As icd10_2010DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableicd10_2010 = CType(Me.Table,icd10_2010DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdTyp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdTypColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdTyp in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdDIMDINummer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdDIMDINummerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdDIMDINummer in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdDIMDINummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdDruckKennzeichen() As Double
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdDruckKennzeichenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdDruckKennzeichen in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdDruckKennzeichenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdNummer in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdSternNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdSternNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdSternNummer in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdSternNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdZusatzNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdZusatzNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdZusatzNummer in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdZusatzNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdText() As String
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdText in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property icdAnzeige() As String
            Get
                Try 
                    Return CType(Me(Me.tableicd10_2010.icdAnzeigeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdAnzeige in Tabelle icd10_2010 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicd10_2010.icdAnzeigeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsicdTypNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeticdTypNull()
            Me(Me.tableicd10_2010.icdTypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsicdDIMDINummerNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdDIMDINummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeticdDIMDINummerNull()
            Me(Me.tableicd10_2010.icdDIMDINummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsicdDruckKennzeichenNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdDruckKennzeichenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SeticdDruckKennzeichenNull()
            Me(Me.tableicd10_2010.icdDruckKennzeichenColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
