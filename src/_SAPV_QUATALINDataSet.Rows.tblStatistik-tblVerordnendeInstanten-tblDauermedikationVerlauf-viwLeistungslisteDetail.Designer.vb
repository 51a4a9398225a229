Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStatistikRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblStatistik As tblStatistikDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstaJahrNull()
            Me(Me.tabletblStatistik.staJahrColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblVerordnendeInstantenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblVerordnendeInstanten As tblVerordnendeInstantenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVerordnendeInstanten = CType(Me.Table,tblVerordnendeInstantenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vinid() As Integer
            Get
                Return CType(Me(Me.tabletblVerordnendeInstanten.vinidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblVerordnendeInstanten.vinidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vinBezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVerordnendeInstanten.vinBezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vinBezeichnung in Tabelle tblVerordnendeInstanten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVerordnendeInstanten.vinBezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vinActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblVerordnendeInstanten.vinActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vinActive in Tabelle tblVerordnendeInstanten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVerordnendeInstanten.vinActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvinBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tabletblVerordnendeInstanten.vinBezeichnungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvinBezeichnungNull()
            Me(Me.tabletblVerordnendeInstanten.vinBezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvinActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblVerordnendeInstanten.vinActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvinActiveNull()
            Me(Me.tabletblVerordnendeInstanten.vinActiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblDauermedikationVerlaufRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDauermedikationVerlauf As tblDauermedikationVerlaufDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDauermedikationVerlauf = CType(Me.Table,tblDauermedikationVerlaufDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvid() As Integer
            Get
                Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvName in Tabelle tblDauermedikationVerlauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvGeneric() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvGenericColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvGeneric in Tabelle tblDauermedikationVerlauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvGenericColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvDosis() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvDosisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvDosis in Tabelle tblDauermedikationVerlauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvDosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvZeitplan() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvZeitplanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvZeitplan in Tabelle tblDauermedikationVerlauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvZeitplanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdv_mddid() As Integer
            Get
                Return CType(Me(Me.tabletblDauermedikationVerlauf.mdv_mddidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdv_mddidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvuser() As String
            Get
                Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvuserColumn),String)
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvuserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvuserGenehmigt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvuserGenehmigtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvuserGenehmigt in Tabelle tblDauermedikationVerlauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvuserGenehmigtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvuserChangeDate() As Date
            Get
                Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvuserChangeDateColumn),Date)
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvuserChangeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvGenehmigtDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvGenehmigtDatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvGenehmigtDatum in Tabelle tblDauermedikationVerlauf ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvGenehmigtDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvBemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvBemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvBemerkung in Tabelle tblDauermedikationVerlauf ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvBemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvAnlassAenderung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvAnlassAenderungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvAnlassAenderung in Tabelle tblDauermedikationVerlauf ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvAnlassAenderungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvAnlassAbsetzung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvAnlassAbsetzungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvAnlassAbsetzung in Tabelle tblDauermedikationVerlauf ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvAnlassAbsetzungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdvAnzahlDarreichung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvAnzahlDarreichungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvAnzahlDarreichung in Tabelle tblDauermedikationVerlauf is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvAnzahlDarreichungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvNameNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvNameNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvGenericNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvGenericColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvGenericNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvGenericColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvDosisNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvDosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvDosisNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvDosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvZeitplanNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvZeitplanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvZeitplanNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvZeitplanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvuserGenehmigtNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvuserGenehmigtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvuserGenehmigtNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvuserGenehmigtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvGenehmigtDatumNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvGenehmigtDatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvGenehmigtDatumNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvGenehmigtDatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvBemerkungNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvBemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvBemerkungNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvBemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvAnlassAenderungNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvAnlassAenderungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvAnlassAenderungNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvAnlassAenderungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvAnlassAbsetzungNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvAnlassAbsetzungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvAnlassAbsetzungNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvAnlassAbsetzungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdvAnzahlDarreichungNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvAnzahlDarreichungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdvAnzahlDarreichungNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvAnzahlDarreichungColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwLeistungslisteDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwLeistungslisteDetail As viwLeistungslisteDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwLeistungslisteDetail = CType(Me.Table,viwLeistungslisteDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patid() As Integer
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetail.patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patNummer() As String
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetail.patNummerColumn),String)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.patNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patIstWeiblich() As Boolean
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetail.patIstWeiblichColumn),Boolean)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.patIstWeiblichColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patGeburtstag() As Date
            Get
                Return CType(Me(Me.tableviwLeistungslisteDetail.patGeburtstagColumn),Date)
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.patGeburtstagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patErstkontakt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.patErstkontaktColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patErstkontakt in Tabelle viwLeistungslisteDetail ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.patErstkontaktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pataktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.pataktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pataktiv in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.pataktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patVersichertennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.patVersichertennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patVersichertennummer in Tabelle viwLeistungslisteDetail ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.patVersichertennummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KV() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.KVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KV in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.KVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientZuname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.PatientZunameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientZuname in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.PatientZunameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
