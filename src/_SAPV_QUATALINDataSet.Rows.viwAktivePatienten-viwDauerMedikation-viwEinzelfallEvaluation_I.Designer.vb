Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwAktivePatientenRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwAktivePatienten As viwAktivePatientenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgkvBetriebsNummerNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.gkvBetriebsNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgkvBetriebsNummerNull()
            Me(Me.tableviwAktivePatienten.gkvBetriebsNummerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class viwDauerMedikationRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwDauerMedikation As viwDauerMedikationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwDauerMedikation = CType(Me.Table,viwDauerMedikationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mddid() As Integer
            Get
                Return CType(Me(Me.tableviwDauerMedikation.mddidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mddidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mddName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.mddNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mddName in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mddNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mddGeneric() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.mddGenericColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mddGeneric in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mddGenericColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mzdDosisOld() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.mzdDosisOldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mzdDosisOld in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mzdDosisOldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mzdDosis() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.mzdDosisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mzdDosis in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mzdDosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdd_patid() As Integer
            Get
                Return CType(Me(Me.tableviwDauerMedikation.mdd_patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mdd_patidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mdd_mgrid() As Integer
            Get
                Return CType(Me(Me.tableviwDauerMedikation.mdd_mgridColumn),Integer)
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mdd_mgridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mddBemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.mddBemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mddBemerkung in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mddBemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mzdid() As Integer
            Get
                Return CType(Me(Me.tableviwDauerMedikation.mzdidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mzdidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mzpZeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.mzpZeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mzpZeit in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mzpZeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.perName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.perName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appname() As String
            Get
                Return CType(Me(Me.tableviwDauerMedikation.appnameColumn),String)
            End Get
            Set
                Me(Me.tableviwDauerMedikation.appnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indname() As String
            Get
                Return CType(Me(Me.tableviwDauerMedikation.indnameColumn),String)
            End Get
            Set
                Me(Me.tableviwDauerMedikation.indnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mddHinweis() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDauerMedikation.mddHinweisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mddHinweis in Tabelle viwDauerMedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDauerMedikation.mddHinweisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmddNameNull() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.mddNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmddNameNull()
            Me(Me.tableviwDauerMedikation.mddNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmddGenericNull() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.mddGenericColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmddGenericNull()
            Me(Me.tableviwDauerMedikation.mddGenericColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmzdDosisOldNull() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.mzdDosisOldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmzdDosisOldNull()
            Me(Me.tableviwDauerMedikation.mzdDosisOldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmzdDosisNull() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.mzdDosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmzdDosisNull()
            Me(Me.tableviwDauerMedikation.mzdDosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmddBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.mddBemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmddBemerkungNull()
            Me(Me.tableviwDauerMedikation.mddBemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmzpZeitNull() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.mzpZeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmzpZeitNull()
            Me(Me.tableviwDauerMedikation.mzpZeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.perName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName1Null()
            Me(Me.tableviwDauerMedikation.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.perName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetperName2Null()
            Me(Me.tableviwDauerMedikation.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmddHinweisNull() As Boolean
            Return Me.IsNull(Me.tableviwDauerMedikation.mddHinweisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmddHinweisNull()
            Me(Me.tableviwDauerMedikation.mddHinweisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwEinzelfallEvaluation_IRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwEinzelfallEvaluation_I As viwEinzelfallEvaluation_IDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwEinzelfallEvaluation_I = CType(Me.Table,viwEinzelfallEvaluation_IDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patNummer() As String
            Get
                Return CType(Me(Me.tableviwEinzelfallEvaluation_I.patNummerColumn),String)
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.patNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vozID() As Integer
            Get
                Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozIDColumn),Integer)
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gkvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.gkvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvName in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.gkvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gkvBetriebsNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.gkvBetriebsNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvBetriebsNummer in Tabelle viwEinzelfallEvaluation_I ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.gkvBetriebsNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vdgIstHauptdiagnose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vdgIstHauptdiagnoseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vdgIstHauptdiagnose in Tabelle viwEinzelfallEvaluation_I ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vdgIstHauptdiagnoseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vdgNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vdgNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vdgNummer in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vdgNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vdgText() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vdgTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vdgText in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vdgTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voiIstErstverordnung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.voiIstErstverordnungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte voiIstErstverordnung in Tabelle viwEinzelfallEvaluation_I ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.voiIstErstverordnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voiDatumBeginn() As Date
            Get
                Return CType(Me(Me.tableviwEinzelfallEvaluation_I.voiDatumBeginnColumn),Date)
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.voiDatumBeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vozPflegestufeBeginn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozPflegestufeBeginn in Tabelle viwEinzelfallEvaluation_I ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vozPflegestufeBeginnBeantragt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnBeantragtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozPflegestufeBeginnBeantragt in Tabelle viwEinzelfallEvaluatio"& _ 
                            "n_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnBeantragtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vozWunschIstSAPVZiel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozWunschIstSAPVZielColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozWunschIstSAPVZiel in Tabelle viwEinzelfallEvaluation_I ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozWunschIstSAPVZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vozPatientenWunsch() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozPatientenWunschColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozPatientenWunsch in Tabelle viwEinzelfallEvaluation_I ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozPatientenWunschColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voiIstKHArzt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.voiIstKHArztColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte voiIstKHArzt in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.voiIstKHArztColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wosBezeichnung() As String
            Get
                Return CType(Me(Me.tableviwEinzelfallEvaluation_I.wosBezeichnungColumn),String)
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.wosBezeichnungColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
