Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwBedarfsmedikationRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwBedarfsmedikation As viwBedarfsmedikationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdbBemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwBedarfsmedikation.mdbBemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdbBemerkung in Tabelle viwBedarfsmedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.mdbBemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdbNameNull() As Boolean
            Return Me.IsNull(Me.tableviwBedarfsmedikation.mdbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdbNameNull()
            Me(Me.tableviwBedarfsmedikation.mdbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdbDosisOrgNull() As Boolean
            Return Me.IsNull(Me.tableviwBedarfsmedikation.mdbDosisOrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdbDosisOrgNull()
            Me(Me.tableviwBedarfsmedikation.mdbDosisOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdbIntervallOrgNull() As Boolean
            Return Me.IsNull(Me.tableviwBedarfsmedikation.mdbIntervallOrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdbIntervallOrgNull()
            Me(Me.tableviwBedarfsmedikation.mdbIntervallOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdbGenericNull() As Boolean
            Return Me.IsNull(Me.tableviwBedarfsmedikation.mdbGenericColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdbGenericNull()
            Me(Me.tableviwBedarfsmedikation.mdbGenericColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwBedarfsmedikation.perName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName1Null()
            Me(Me.tableviwBedarfsmedikation.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwBedarfsmedikation.perName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName2Null()
            Me(Me.tableviwBedarfsmedikation.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmdbBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableviwBedarfsmedikation.mdbBemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmdbBemerkungNull()
            Me(Me.tableviwBedarfsmedikation.mdbBemerkungColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class viwPumpenRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwPumpen As viwPumpenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwPumpen = CType(Me.Table,viwPumpenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patid() As Integer
            Get
                Return CType(Me(Me.tableviwPumpen.patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwPumpen.patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpName in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpGeneric() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpGenericColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpGeneric in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpGenericColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpDosis24horg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpDosis24horgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpDosis24horg in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpDosis24horgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpDosismlorg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpDosismlorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpDosismlorg in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpDosismlorgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpLaufrateorg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpLaufrateorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpLaufrateorg in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpLaufrateorgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpBolusorg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpBolusorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpBolusorg in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpBolusorgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpSperrzeitorg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpSperrzeitorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpSperrzeitorg in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpSperrzeitorgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmpBemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.pmpBemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pmpBemerkung in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.pmpBemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.perName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPumpen.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwPumpen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPumpen.perName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpNameNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpNameNull()
            Me(Me.tableviwPumpen.pmpNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpGenericNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpGenericColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpGenericNull()
            Me(Me.tableviwPumpen.pmpGenericColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpDosis24horgNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpDosis24horgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpDosis24horgNull()
            Me(Me.tableviwPumpen.pmpDosis24horgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpDosismlorgNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpDosismlorgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpDosismlorgNull()
            Me(Me.tableviwPumpen.pmpDosismlorgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpLaufrateorgNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpLaufrateorgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpLaufrateorgNull()
            Me(Me.tableviwPumpen.pmpLaufrateorgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpBolusorgNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpBolusorgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpBolusorgNull()
            Me(Me.tableviwPumpen.pmpBolusorgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpSperrzeitorgNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpSperrzeitorgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpSperrzeitorgNull()
            Me(Me.tableviwPumpen.pmpSperrzeitorgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspmpBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.pmpBemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpmpBemerkungNull()
            Me(Me.tableviwPumpen.pmpBemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.perName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName1Null()
            Me(Me.tableviwPumpen.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwPumpen.perName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName2Null()
            Me(Me.tableviwPumpen.perName2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwSymptomeRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwSymptome As viwSymptomeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwSymptome = CType(Me.Table,viwSymptomeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgUlzerWundenTumore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgUlzerWundenTumoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgUlzerWundenTumore in Tabelle viwSymptome ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgUlzerWundenTumoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgSchmerzSymptomatik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgSchmerzSymptomatikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgSchmerzSymptomatik in Tabelle viwSymptome ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgSchmerzSymptomatikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgRespiratKardialSymptomatik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgRespiratKardialSymptomatikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgRespiratKardialSymptomatik in Tabelle viwSymptome ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgRespiratKardialSymptomatikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgNeuroPsychoSymptomatik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgNeuroPsychoSymptomatikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgNeuroPsychoSymptomatik in Tabelle viwSymptome ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgNeuroPsychoSymptomatikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgUroGenitalSymptomatik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgUroGenitalSymptomatikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgUroGenitalSymptomatik in Tabelle viwSymptome ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgUroGenitalSymptomatikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgGastroSymptomatik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgGastroSymptomatikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgGastroSymptomatik in Tabelle viwSymptome ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgGastroSymptomatikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgSonstigeSymptomatik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgSonstigeSymptomatikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgSonstigeSymptomatik in Tabelle viwSymptome ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgSonstigeSymptomatikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksgSonstiges() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksgSonstigesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksgSonstiges in Tabelle viwSymptome ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksgSonstigesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ksg_patid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwSymptome.ksg_patidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksg_patid in Tabelle viwSymptome ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwSymptome.ksg_patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsksgUlzerWundenTumoreNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgUlzerWundenTumoreColumn)
        End Function
        
    End Class
    
End Class
