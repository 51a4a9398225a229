Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwFachdienstListeOhneTelRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwFachdienstListeOhneTel As viwFachdienstListeOhneTelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeOhneTel.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwFachdienstListeOhneTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.perName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeOhneTel.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwFachdienstListeOhneTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.perName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pername3() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeOhneTel.pername3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pername3 in Tabelle viwFachdienstListeOhneTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.pername3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perplz() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeOhneTel.perplzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz in Tabelle viwFachdienstListeOhneTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.perplzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeOhneTel.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle viwFachdienstListeOhneTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.perstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perid() As Integer
            Get
                Return CType(Me(Me.tableviwFachdienstListeOhneTel.peridColumn),Integer)
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.peridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pfd_patid() As Integer
            Get
                Return CType(Me(Me.tableviwFachdienstListeOhneTel.pfd_patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.pfd_patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perort() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeOhneTel.perortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perort in Tabelle viwFachdienstListeOhneTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.perortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeOhneTel.perName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName1Null()
            Me(Me.tableviwFachdienstListeOhneTel.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeOhneTel.perName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName2Null()
            Me(Me.tableviwFachdienstListeOhneTel.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispername3Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeOhneTel.pername3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpername3Null()
            Me(Me.tableviwFachdienstListeOhneTel.pername3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperplzNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeOhneTel.perplzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperplzNull()
            Me(Me.tableviwFachdienstListeOhneTel.perplzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeOhneTel.perstrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperstrNull()
            Me(Me.tableviwFachdienstListeOhneTel.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperortNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeOhneTel.perortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperortNull()
            Me(Me.tableviwFachdienstListeOhneTel.perortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class viwFachdienstListeHauptTelRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwFachdienstListeHauptTel As viwFachdienstListeHauptTelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwFachdienstListeHauptTel = CType(Me.Table,viwFachdienstListeHauptTelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property btnName() As String
            Get
                Return CType(Me(Me.tableviwFachdienstListeHauptTel.btnNameColumn),String)
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.btnNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fdiid() As Integer
            Get
                Return CType(Me(Me.tableviwFachdienstListeHauptTel.fdiidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.fdiidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.perName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.perName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pername3() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.pername3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pername3 in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.pername3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perplz() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.perplzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.perplzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.perstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property komtyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.komtypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte komtyp in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.komtypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property komeintrag() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.komeintragColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte komeintrag in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.komeintragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kompriorität() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.komprioritätColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kompriorität in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.komprioritätColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perid() As Integer
            Get
                Return CType(Me(Me.tableviwFachdienstListeHauptTel.peridColumn),Integer)
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.peridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pfd_patid() As Integer
            Get
                Return CType(Me(Me.tableviwFachdienstListeHauptTel.pfd_patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.pfd_patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perort() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeHauptTel.perortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perort in Tabelle viwFachdienstListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeHauptTel.perortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.perName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName1Null()
            Me(Me.tableviwFachdienstListeHauptTel.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.perName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName2Null()
            Me(Me.tableviwFachdienstListeHauptTel.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispername3Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.pername3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpername3Null()
            Me(Me.tableviwFachdienstListeHauptTel.pername3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperplzNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.perplzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperplzNull()
            Me(Me.tableviwFachdienstListeHauptTel.perplzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.perstrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperstrNull()
            Me(Me.tableviwFachdienstListeHauptTel.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskomtypNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.komtypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkomtypNull()
            Me(Me.tableviwFachdienstListeHauptTel.komtypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskomeintragNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.komeintragColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkomeintragNull()
            Me(Me.tableviwFachdienstListeHauptTel.komeintragColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskomprioritätNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.komprioritätColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkomprioritätNull()
            Me(Me.tableviwFachdienstListeHauptTel.komprioritätColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperortNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeHauptTel.perortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperortNull()
            Me(Me.tableviwFachdienstListeHauptTel.perortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwAngehoerigeRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwAngehoerige As viwAngehoerigeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwAngehoerige = CType(Me.Table,viwAngehoerigeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerige.perNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName in Tabelle viwAngehoerige ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerige.perNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerige.perOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perOrt in Tabelle viwAngehoerige ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerige.perOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perRolle() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerige.perRolleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perRolle in Tabelle viwAngehoerige ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerige.perRolleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ang_patid() As Integer
            Get
                Return CType(Me(Me.tableviwAngehoerige.ang_patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwAngehoerige.ang_patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ang_astid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerige.ang_astidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ang_astid in Tabelle viwAngehoerige ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerige.ang_astidColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
