' Typed DataSet members that no other piece holds, in the generator's style.
Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Private Function ShouldSerializeviwDiagnosen() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwKrisenplan() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwAktivePatienten() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwDauerMedikation() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwEinzelfallEvaluation_I() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwAnzahlVerordnungenNachMassnahmen() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwPatienten() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblStatistik() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblVerordnendeInstanten() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblDauermedikationVerlauf() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwLeistungslisteDetail() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwLeistungslisteDetailRufbereitschaft() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblReligionen() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetbllaender() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeviwFallstatistikVerordnungen() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblZugangsarten() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblleistungen() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblEinheiten() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblRoteListeLight() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblErnährungsZugänge() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblBeatmungsgeräte() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        xs.Add(ds.GetSchemaSerializable)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblParameterRowChangeEventHandler(ByVal sender As Object, ByVal e As tblParameterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblWohnsituationenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWohnsituationenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblKrankenkassenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblKrankenkassenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblKassenStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As tblKassenStatusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblBetreuungsnetzRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBetreuungsnetzRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblArbeitsbereicheRowChangeEventHandler(ByVal sender As Object, ByVal e As tblArbeitsbereicheRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblicddiagnosenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblicddiagnosenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblAngehoerigenBeziehungRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAngehoerigenBeziehungRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblApplikationenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblApplikationenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblIndikationenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblIndikationenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblSterbeortRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSterbeortRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwLeistungsnachweisRowChangeEventHandler(ByVal sender As Object, ByVal e As viwLeistungsnachweisRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub icd10_2010RowChangeEventHandler(ByVal sender As Object, ByVal e As icd10_2010RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwMedikamentenHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As viwMedikamentenHistoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblKrisenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblKrisenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwVerlaufPatientenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwVerlaufPatientenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwBedarfsmedikationRowChangeEventHandler(ByVal sender As Object, ByVal e As viwBedarfsmedikationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwPumpenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwPumpenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwSymptomeRowChangeEventHandler(ByVal sender As Object, ByVal e As viwSymptomeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblkommunikationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblkommunikationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwFachdienstListeDeckblattRowChangeEventHandler(ByVal sender As Object, ByVal e As viwFachdienstListeDeckblattRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwFachdienstListeOhneTelRowChangeEventHandler(ByVal sender As Object, ByVal e As viwFachdienstListeOhneTelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwFachdienstListeHauptTelRowChangeEventHandler(ByVal sender As Object, ByVal e As viwFachdienstListeHauptTelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwAngehoerigeRowChangeEventHandler(ByVal sender As Object, ByVal e As viwAngehoerigeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwAngehoerigeOhneTelRowChangeEventHandler(ByVal sender As Object, ByVal e As viwAngehoerigeOhneTelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwAngehoerigenListeHauptTelRowChangeEventHandler(ByVal sender As Object, ByVal e As viwAngehoerigenListeHauptTelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwDiagnosenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwDiagnosenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwKrisenplanRowChangeEventHandler(ByVal sender As Object, ByVal e As viwKrisenplanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwAktivePatientenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwAktivePatientenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwDauerMedikationRowChangeEventHandler(ByVal sender As Object, ByVal e As viwDauerMedikationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwEinzelfallEvaluation_IRowChangeEventHandler(ByVal sender As Object, ByVal e As viwEinzelfallEvaluation_IRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwAnzahlVerordnungenNachMassnahmenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwAnzahlVerordnungenNachMassnahmenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwPatientenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwPatientenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblStatistikRowChangeEventHandler(ByVal sender As Object, ByVal e As tblStatistikRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVerordnendeInstantenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVerordnendeInstantenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblDauermedikationVerlaufRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDauermedikationVerlaufRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwLeistungslisteDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As viwLeistungslisteDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwLeistungslisteDetailRufbereitschaftRowChangeEventHandler(ByVal sender As Object, ByVal e As viwLeistungslisteDetailRufbereitschaftRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblReligionenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblReligionenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbllaenderRowChangeEventHandler(ByVal sender As Object, ByVal e As tbllaenderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub viwFallstatistikVerordnungenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwFallstatistikVerordnungenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblZugangsartenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblZugangsartenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblleistungenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblleistungenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblEinheitenRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEinheitenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblRoteListeLightRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRoteListeLightRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblErnährungsZugängeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblErnährungsZugängeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblBeatmungsgeräteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBeatmungsgeräteRowChangeEvent)
    
    Partial Public Class tblParameterDataTable
        
        Public Event tblParameterRowChanging As tblParameterRowChangeEventHandler
        
        Public Event tblParameterRowChanged As tblParameterRowChangeEventHandler
        
        Public Event tblParameterRowDeleting As tblParameterRowChangeEventHandler
        
        Public Event tblParameterRowDeleted As tblParameterRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblParameter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property paridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparid
            End Get
        End Property
        
        Public ReadOnly Property parBeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparBeschreibung
            End Get
        End Property
        
        Public ReadOnly Property parBereichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparBereich
            End Get
        End Property
        
        Public ReadOnly Property parNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparName
            End Get
        End Property
        
        Public ReadOnly Property parStringValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue1
            End Get
        End Property
        
        Public ReadOnly Property parStringValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue2
            End Get
        End Property
        
        Public ReadOnly Property parStringValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue3
            End Get
        End Property
        
        Public ReadOnly Property parStringValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparStringValue4
            End Get
        End Property
        
        Public ReadOnly Property parint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparint1
            End Get
        End Property
        
        Public ReadOnly Property parint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparint2
            End Get
        End Property
        
        Public ReadOnly Property parfloat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparfloat1
            End Get
        End Property
        
        Public ReadOnly Property parfloat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparfloat2
            End Get
        End Property
        
        Public ReadOnly Property parbool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparbool1
            End Get
        End Property
        
        Public ReadOnly Property parbool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnparbool2
            End Get
        End Property
        
        Public ReadOnly Property parDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparDefault
            End Get
        End Property
        
        Public ReadOnly Property parvisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparvisible
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblParameterRow
            Get
                Return CType(Me.Rows(index),tblParameterRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblParameterRow(ByVal row As tblParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblParameterRow(ByVal parBeschreibung As String, ByVal parBereich As String, ByVal parName As String, ByVal parStringValue1 As String, ByVal parStringValue2 As String, ByVal parStringValue3 As String, ByVal parStringValue4 As String, ByVal parint1 As Integer, ByVal parint2 As Integer, ByVal parfloat1 As Double, ByVal parfloat2 As Double, ByVal parbool1 As Boolean, ByVal parbool2 As Boolean, ByVal parDefault As Boolean, ByVal parvisible As Boolean) As tblParameterRow
            Dim rowtblParameterRow As tblParameterRow = CType(Me.NewRow,tblParameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parBeschreibung, parBereich, parName, parStringValue1, parStringValue2, parStringValue3, parStringValue4, parint1, parint2, parfloat1, parfloat2, parbool1, parbool2, parDefault, parvisible}
            rowtblParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblParameterRow)
            Return rowtblParameterRow
        End Function
        
        Public Function FindByparid(ByVal parid As Integer) As tblParameterRow
            Return CType(Me.Rows.Find(New Object() {parid}),tblParameterRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblParameterDataTable = CType(MyBase.Clone,tblParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblParameterDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnparid = MyBase.Columns("parid")
            Me.columnparBeschreibung = MyBase.Columns("parBeschreibung")
            Me.columnparBereich = MyBase.Columns("parBereich")
            Me.columnparName = MyBase.Columns("parName")
            Me.columnparStringValue1 = MyBase.Columns("parStringValue1")
            Me.columnparStringValue2 = MyBase.Columns("parStringValue2")
            Me.columnparStringValue3 = MyBase.Columns("parStringValue3")
            Me.columnparStringValue4 = MyBase.Columns("parStringValue4")
            Me.columnparint1 = MyBase.Columns("parint1")
            Me.columnparint2 = MyBase.Columns("parint2")
            Me.columnparfloat1 = MyBase.Columns("parfloat1")
            Me.columnparfloat2 = MyBase.Columns("parfloat2")
            Me.columnparbool1 = MyBase.Columns("parbool1")
            Me.columnparbool2 = MyBase.Columns("parbool2")
            Me.columnparDefault = MyBase.Columns("parDefault")
            Me.columnparvisible = MyBase.Columns("parvisible")
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblBetreuungsnetzDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBetreuungsnetzRow)
        
        Private columnbtnid As Global.System.Data.DataColumn
        
        Private columnbtnName As Global.System.Data.DataColumn
        
        Private columnbtnAuswertungsfeld As Global.System.Data.DataColumn
        
        Private columnbtnAktiv As Global.System.Data.DataColumn
        
        Public Event tblBetreuungsnetzRowChanging As tblBetreuungsnetzRowChangeEventHandler
        
        Public Event tblBetreuungsnetzRowChanged As tblBetreuungsnetzRowChangeEventHandler
        
        Public Event tblBetreuungsnetzRowDeleting As tblBetreuungsnetzRowChangeEventHandler
        
        Public Event tblBetreuungsnetzRowDeleted As tblBetreuungsnetzRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBetreuungsnetz"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property btnidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtnid
            End Get
        End Property
        
        Public ReadOnly Property btnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtnName
            End Get
        End Property
        
        Public ReadOnly Property btnAuswertungsfeldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtnAuswertungsfeld
            End Get
        End Property
        
        Public ReadOnly Property btnAktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtnAktiv
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBetreuungsnetzRow
            Get
                Return CType(Me.Rows(index),tblBetreuungsnetzRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblBetreuungsnetzRow(ByVal row As tblBetreuungsnetzRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblBetreuungsnetzRow(ByVal btnName As String, ByVal btnAuswertungsfeld As String, ByVal btnAktiv As Boolean) As tblBetreuungsnetzRow
            Dim rowtblBetreuungsnetzRow As tblBetreuungsnetzRow = CType(Me.NewRow,tblBetreuungsnetzRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, btnName, btnAuswertungsfeld, btnAktiv}
            rowtblBetreuungsnetzRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBetreuungsnetzRow)
            Return rowtblBetreuungsnetzRow
        End Function
        
        Public Function FindBybtnid(ByVal btnid As Integer) As tblBetreuungsnetzRow
            Return CType(Me.Rows.Find(New Object() {btnid}),tblBetreuungsnetzRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBetreuungsnetzDataTable = CType(MyBase.Clone,tblBetreuungsnetzDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBetreuungsnetzDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnbtnid = MyBase.Columns("btnid")
            Me.columnbtnName = MyBase.Columns("btnName")
            Me.columnbtnAuswertungsfeld = MyBase.Columns("btnAuswertungsfeld")
            Me.columnbtnAktiv = MyBase.Columns("btnAktiv")
        End Sub
        
        Private Sub InitClass()
            Me.columnbtnid = New Global.System.Data.DataColumn("btnid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtnid)
            Me.columnbtnName = New Global.System.Data.DataColumn("btnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtnName)
            Me.columnbtnAuswertungsfeld = New Global.System.Data.DataColumn("btnAuswertungsfeld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtnAuswertungsfeld)
            Me.columnbtnAktiv = New Global.System.Data.DataColumn("btnAktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtnAktiv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbtnid}, true))
            Me.columnbtnid.AutoIncrement = true
            Me.columnbtnid.AutoIncrementSeed = -1
            Me.columnbtnid.AutoIncrementStep = -1
            Me.columnbtnid.AllowDBNull = false
            Me.columnbtnid.ReadOnly = true
            Me.columnbtnid.Unique = true
            Me.columnbtnName.AllowDBNull = false
            Me.columnbtnName.MaxLength = 255
            Me.columnbtnAuswertungsfeld.MaxLength = 50
        End Sub
        
        Public Function NewtblBetreuungsnetzRow() As tblBetreuungsnetzRow
            Return CType(Me.NewRow,tblBetreuungsnetzRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBetreuungsnetzRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBetreuungsnetzRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblBetreuungsnetzRowChangedEvent) Is Nothing) Then
                RaiseEvent tblBetreuungsnetzRowChanged(Me, New tblBetreuungsnetzRowChangeEvent(CType(e.Row,tblBetreuungsnetzRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblBetreuungsnetzRowChangingEvent) Is Nothing) Then
                RaiseEvent tblBetreuungsnetzRowChanging(Me, New tblBetreuungsnetzRowChangeEvent(CType(e.Row,tblBetreuungsnetzRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblBetreuungsnetzRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblBetreuungsnetzRowDeleted(Me, New tblBetreuungsnetzRowChangeEvent(CType(e.Row,tblBetreuungsnetzRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblBetreuungsnetzRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblBetreuungsnetzRowDeleting(Me, New tblBetreuungsnetzRowChangeEvent(CType(e.Row,tblBetreuungsnetzRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblBetreuungsnetzRow(ByVal row As tblBetreuungsnetzRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblBetreuungsnetzDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    Partial Public Class tblArbeitsbereicheDataTable
        
        Public Event tblArbeitsbereicheRowChanging As tblArbeitsbereicheRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblArbeitsbereiche"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property beridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnberid
            End Get
        End Property
        
        Public ReadOnly Property bernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbername
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblArbeitsbereicheRow
            Get
                Return CType(Me.Rows(index),tblArbeitsbereicheRow)
            End Get
        End Property
        
    End Class
    
    Partial Public Class tblicddiagnosenDataTable
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblicddiagnosenDataTable = CType(MyBase.Clone,tblicddiagnosenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblicddiagnosenDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnicdid = MyBase.Columns("icdid")
            Me.columnicdtext = MyBase.Columns("icdtext")
            Me.columnicdnummer = MyBase.Columns("icdnummer")
        End Sub
        
        Private Sub InitClass()
            Me.columnicdid = New Global.System.Data.DataColumn("icdid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicdid)
            Me.columnicdtext = New Global.System.Data.DataColumn("icdtext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicdtext)
            Me.columnicdnummer = New Global.System.Data.DataColumn("icdnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicdnummer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnicdid}, true))
            Me.columnicdid.AutoIncrement = true
            Me.columnicdid.AutoIncrementSeed = -1
            Me.columnicdid.AutoIncrementStep = -1
            Me.columnicdid.AllowDBNull = false
            Me.columnicdid.ReadOnly = true
            Me.columnicdid.Unique = true
        End Sub
        
        Public Function NewtblicddiagnosenRow() As tblicddiagnosenRow
            Return CType(Me.NewRow,tblicddiagnosenRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblicddiagnosenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblicddiagnosenRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblicddiagnosenRowChangedEvent) Is Nothing) Then
                RaiseEvent tblicddiagnosenRowChanged(Me, New tblicddiagnosenRowChangeEvent(CType(e.Row,tblicddiagnosenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblicddiagnosenRowChangingEvent) Is Nothing) Then
                RaiseEvent tblicddiagnosenRowChanging(Me, New tblicddiagnosenRowChangeEvent(CType(e.Row,tblicddiagnosenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblicddiagnosenRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblicddiagnosenRowDeleted(Me, New tblicddiagnosenRowChangeEvent(CType(e.Row,tblicddiagnosenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblicddiagnosenRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblicddiagnosenRowDeleting(Me, New tblicddiagnosenRowChangeEvent(CType(e.Row,tblicddiagnosenRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblicddiagnosenRow(ByVal row As tblicddiagnosenRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblicddiagnosenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAngehoerigenBeziehungDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAngehoerigenBeziehungRow)
        
        Private columnastid As Global.System.Data.DataColumn
        
        Private columnastText As Global.System.Data.DataColumn
        
        Private columnastaktiv As Global.System.Data.DataColumn
        
        Public Event tblAngehoerigenBeziehungRowChanging As tblAngehoerigenBeziehungRowChangeEventHandler
        
        Public Event tblAngehoerigenBeziehungRowChanged As tblAngehoerigenBeziehungRowChangeEventHandler
        
        Public Event tblAngehoerigenBeziehungRowDeleting As tblAngehoerigenBeziehungRowChangeEventHandler
        
        Public Event tblAngehoerigenBeziehungRowDeleted As tblAngehoerigenBeziehungRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAngehoerigenBeziehung"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property astidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnastid
            End Get
        End Property
        
        Public ReadOnly Property astTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnastText
            End Get
        End Property
        
        Public ReadOnly Property astaktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnastaktiv
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAngehoerigenBeziehungRow
            Get
                Return CType(Me.Rows(index),tblAngehoerigenBeziehungRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblAngehoerigenBeziehungRow(ByVal row As tblAngehoerigenBeziehungRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblAngehoerigenBeziehungRow(ByVal astText As String, ByVal astaktiv As Boolean) As tblAngehoerigenBeziehungRow
            Dim rowtblAngehoerigenBeziehungRow As tblAngehoerigenBeziehungRow = CType(Me.NewRow,tblAngehoerigenBeziehungRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, astText, astaktiv}
            rowtblAngehoerigenBeziehungRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAngehoerigenBeziehungRow)
            Return rowtblAngehoerigenBeziehungRow
        End Function
        
        Public Function FindByastid(ByVal astid As Integer) As tblAngehoerigenBeziehungRow
            Return CType(Me.Rows.Find(New Object() {astid}),tblAngehoerigenBeziehungRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblAngehoerigenBeziehungDataTable = CType(MyBase.Clone,tblAngehoerigenBeziehungDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblAngehoerigenBeziehungDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnastid = MyBase.Columns("astid")
            Me.columnastText = MyBase.Columns("astText")
            Me.columnastaktiv = MyBase.Columns("astaktiv")
        End Sub
        
        Private Sub InitClass()
            Me.columnastid = New Global.System.Data.DataColumn("astid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnastid)
            Me.columnastText = New Global.System.Data.DataColumn("astText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnastText)
            Me.columnastaktiv = New Global.System.Data.DataColumn("astaktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnastaktiv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnastid}, true))
            Me.columnastid.AutoIncrement = true
            Me.columnastid.AutoIncrementSeed = -1
            Me.columnastid.AutoIncrementStep = -1
            Me.columnastid.AllowDBNull = false
            Me.columnastid.ReadOnly = true
            Me.columnastid.Unique = true
            Me.columnastText.MaxLength = 255
        End Sub
        
        Public Function NewtblAngehoerigenBeziehungRow() As tblAngehoerigenBeziehungRow
            Return CType(Me.NewRow,tblAngehoerigenBeziehungRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAngehoerigenBeziehungRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAngehoerigenBeziehungRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblAngehoerigenBeziehungRowChangedEvent) Is Nothing) Then
                RaiseEvent tblAngehoerigenBeziehungRowChanged(Me, New tblAngehoerigenBeziehungRowChangeEvent(CType(e.Row,tblAngehoerigenBeziehungRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblAngehoerigenBeziehungRowChangingEvent) Is Nothing) Then
                RaiseEvent tblAngehoerigenBeziehungRowChanging(Me, New tblAngehoerigenBeziehungRowChangeEvent(CType(e.Row,tblAngehoerigenBeziehungRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblAngehoerigenBeziehungRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblAngehoerigenBeziehungRowDeleted(Me, New tblAngehoerigenBeziehungRowChangeEvent(CType(e.Row,tblAngehoerigenBeziehungRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblAngehoerigenBeziehungRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblAngehoerigenBeziehungRowDeleting(Me, New tblAngehoerigenBeziehungRowChangeEvent(CType(e.Row,tblAngehoerigenBeziehungRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblAngehoerigenBeziehungRow(ByVal row As tblAngehoerigenBeziehungRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblAngehoerigenBeziehungDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblApplikationenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplikationenRow)
        
        Private columnappid As Global.System.Data.DataColumn
        
        Private columnappname As Global.System.Data.DataColumn
        
        Public Event tblApplikationenRowChanging As tblApplikationenRowChangeEventHandler
        
        Public Event tblApplikationenRowChanged As tblApplikationenRowChangeEventHandler
        
        Public Event tblApplikationenRowDeleting As tblApplikationenRowChangeEventHandler
        
        Public Event tblApplikationenRowDeleted As tblApplikationenRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblApplikationen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property appidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappid
            End Get
        End Property
        
        Public ReadOnly Property appnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappname
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblApplikationenRow
            Get
                Return CType(Me.Rows(index),tblApplikationenRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblApplikationenRow(ByVal row As tblApplikationenRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblApplikationenRow(ByVal appname As String) As tblApplikationenRow
            Dim rowtblApplikationenRow As tblApplikationenRow = CType(Me.NewRow,tblApplikationenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, appname}
            rowtblApplikationenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblApplikationenRow)
            Return rowtblApplikationenRow
        End Function
        
        Public Function FindByappid(ByVal appid As Integer) As tblApplikationenRow
            Return CType(Me.Rows.Find(New Object() {appid}),tblApplikationenRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblApplikationenDataTable = CType(MyBase.Clone,tblApplikationenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblApplikationenDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnappid = MyBase.Columns("appid")
            Me.columnappname = MyBase.Columns("appname")
        End Sub
        
        Private Sub InitClass()
            Me.columnappid = New Global.System.Data.DataColumn("appid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappid)
            Me.columnappname = New Global.System.Data.DataColumn("appname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappname)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnappid}, true))
            Me.columnappid.AutoIncrement = true
            Me.columnappid.AutoIncrementSeed = -1
            Me.columnappid.AutoIncrementStep = -1
            Me.columnappid.AllowDBNull = false
            Me.columnappid.ReadOnly = true
            Me.columnappid.Unique = true
            Me.columnappname.AllowDBNull = false
            Me.columnappname.MaxLength = 255
        End Sub
        
        Public Function NewtblApplikationenRow() As tblApplikationenRow
            Return CType(Me.NewRow,tblApplikationenRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblApplikationenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblApplikationenRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblApplikationenRowChangedEvent) Is Nothing) Then
                RaiseEvent tblApplikationenRowChanged(Me, New tblApplikationenRowChangeEvent(CType(e.Row,tblApplikationenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblApplikationenRowChangingEvent) Is Nothing) Then
                RaiseEvent tblApplikationenRowChanging(Me, New tblApplikationenRowChangeEvent(CType(e.Row,tblApplikationenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblApplikationenRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblApplikationenRowDeleted(Me, New tblApplikationenRowChangeEvent(CType(e.Row,tblApplikationenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblApplikationenRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblApplikationenRowDeleting(Me, New tblApplikationenRowChangeEvent(CType(e.Row,tblApplikationenRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblApplikationenRow(ByVal row As tblApplikationenRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblApplikationenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    Partial Public Class tblIndikationenDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblIndikationen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property indidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindid
            End Get
        End Property
        
        Public ReadOnly Property indnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindname
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblIndikationenRow
            Get
                Return CType(Me.Rows(index),tblIndikationenRow)
            End Get
        End Property
        
    End Class
    
    Partial Public Class viwMedikamentenHistoryDataTable
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "viwMedikamentenHistoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblKrisenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblKrisenRow)
        
        Private columnkriid As Global.System.Data.DataColumn
        
        Private columnkriName As Global.System.Data.DataColumn
        
        Public Event tblKrisenRowChanging As tblKrisenRowChangeEventHandler
        
        Public Event tblKrisenRowChanged As tblKrisenRowChangeEventHandler
        
        Public Event tblKrisenRowDeleting As tblKrisenRowChangeEventHandler
        
        Public Event tblKrisenRowDeleted As tblKrisenRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblKrisen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property kriidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkriid
            End Get
        End Property
        
        Public ReadOnly Property kriNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkriName
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblKrisenRow
            Get
                Return CType(Me.Rows(index),tblKrisenRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblKrisenRow(ByVal row As tblKrisenRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblKrisenRow(ByVal kriName As String) As tblKrisenRow
            Dim rowtblKrisenRow As tblKrisenRow = CType(Me.NewRow,tblKrisenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, kriName}
            rowtblKrisenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblKrisenRow)
            Return rowtblKrisenRow
        End Function
        
        Public Function FindBykriid(ByVal kriid As Integer) As tblKrisenRow
            Return CType(Me.Rows.Find(New Object() {kriid}),tblKrisenRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblKrisenDataTable = CType(MyBase.Clone,tblKrisenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblKrisenDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnkriid = MyBase.Columns("kriid")
            Me.columnkriName = MyBase.Columns("kriName")
        End Sub
        
        Private Sub InitClass()
            Me.columnkriid = New Global.System.Data.DataColumn("kriid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkriid)
            Me.columnkriName = New Global.System.Data.DataColumn("kriName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkriName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnkriid}, true))
            Me.columnkriid.AutoIncrement = true
            Me.columnkriid.AutoIncrementSeed = -1
            Me.columnkriid.AutoIncrementStep = -1
            Me.columnkriid.AllowDBNull = false
            Me.columnkriid.ReadOnly = true
            Me.columnkriid.Unique = true
            Me.columnkriName.MaxLength = 255
        End Sub
        
        Public Function NewtblKrisenRow() As tblKrisenRow
            Return CType(Me.NewRow,tblKrisenRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblKrisenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblKrisenRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblKrisenRowChangedEvent) Is Nothing) Then
                RaiseEvent tblKrisenRowChanged(Me, New tblKrisenRowChangeEvent(CType(e.Row,tblKrisenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblKrisenRowChangingEvent) Is Nothing) Then
                RaiseEvent tblKrisenRowChanging(Me, New tblKrisenRowChangeEvent(CType(e.Row,tblKrisenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblKrisenRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblKrisenRowDeleted(Me, New tblKrisenRowChangeEvent(CType(e.Row,tblKrisenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblKrisenRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblKrisenRowDeleting(Me, New tblKrisenRowChangeEvent(CType(e.Row,tblKrisenRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblKrisenRow(ByVal row As tblKrisenRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblKrisenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    Partial Public Class viwVerlaufPatientenDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "viwVerlaufPatienten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatid
            End Get
        End Property
        
        Public ReadOnly Property patNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatNummer
            End Get
        End Property
        
        Public ReadOnly Property perName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName1
            End Get
        End Property
        
        Public ReadOnly Property perName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName2
            End Get
        End Property
        
        Public ReadOnly Property titnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitname
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwVerlaufPatientenRow
            Get
                Return CType(Me.Rows(index),viwVerlaufPatientenRow)
            End Get
        End Property
        
    End Class
    
    Partial Public Class viwKrisenplanDataTable
        
        Public Event viwKrisenplanRowChanging As viwKrisenplanRowChangeEventHandler
        
        Public Event viwKrisenplanRowChanged As viwKrisenplanRowChangeEventHandler
        
        Public Event viwKrisenplanRowDeleting As viwKrisenplanRowChangeEventHandler
        
        Public Event viwKrisenplanRowDeleted As viwKrisenplanRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "viwKrisenplan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property kriNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkriName
            End Get
        End Property
        
        Public ReadOnly Property krp_patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkrp_patid
            End Get
        End Property
        
        Public ReadOnly Property krpMassnahmeOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkrpMassnahmeOrg
            End Get
        End Property
        
        Public ReadOnly Property perName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName1
            End Get
        End Property
        
        Public ReadOnly Property perName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName2
            End Get
        End Property
        
        Public ReadOnly Property titnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitname
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwKrisenplanRow
            Get
                Return CType(Me.Rows(index),viwKrisenplanRow)
            End Get
        End Property
        
        Public Overloads Sub AddviwKrisenplanRow(ByVal row As viwKrisenplanRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddviwKrisenplanRow(ByVal kriName As String, ByVal krp_patid As Integer, ByVal krpMassnahmeOrg As String, ByVal perName1 As String, ByVal perName2 As String, ByVal titname As String) As viwKrisenplanRow
            Dim rowviwKrisenplanRow As viwKrisenplanRow = CType(Me.NewRow,viwKrisenplanRow)
            Dim columnValuesArray() As Object = New Object() {kriName, krp_patid, krpMassnahmeOrg, perName1, perName2, titname}
            rowviwKrisenplanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwKrisenplanRow)
            Return rowviwKrisenplanRow
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwKrisenplanDataTable = CType(MyBase.Clone,viwKrisenplanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwKrisenplanDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnkriName = MyBase.Columns("kriName")
            Me.columnkrp_patid = MyBase.Columns("krp_patid")
            Me.columnkrpMassnahmeOrg = MyBase.Columns("krpMassnahmeOrg")
            Me.columnperName1 = MyBase.Columns("perName1")
            Me.columnperName2 = MyBase.Columns("perName2")
            Me.columntitname = MyBase.Columns("titname")
        End Sub
        
        Private Sub InitClass()
            Me.columnkriName = New Global.System.Data.DataColumn("kriName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkriName)
            Me.columnkrp_patid = New Global.System.Data.DataColumn("krp_patid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkrp_patid)
            Me.columnkrpMassnahmeOrg = New Global.System.Data.DataColumn("krpMassnahmeOrg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkrpMassnahmeOrg)
            Me.columnperName1 = New Global.System.Data.DataColumn("perName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName1)
            Me.columnperName2 = New Global.System.Data.DataColumn("perName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName2)
            Me.columntitname = New Global.System.Data.DataColumn("titname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitname)
        End Sub
        
        Public Function NewviwKrisenplanRow() As viwKrisenplanRow
            Return CType(Me.NewRow,viwKrisenplanRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwKrisenplanRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwKrisenplanRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwKrisenplanRowChangedEvent) Is Nothing) Then
                RaiseEvent viwKrisenplanRowChanged(Me, New viwKrisenplanRowChangeEvent(CType(e.Row,viwKrisenplanRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwKrisenplanRowChangingEvent) Is Nothing) Then
                RaiseEvent viwKrisenplanRowChanging(Me, New viwKrisenplanRowChangeEvent(CType(e.Row,viwKrisenplanRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwKrisenplanRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwKrisenplanRowDeleted(Me, New viwKrisenplanRowChangeEvent(CType(e.Row,viwKrisenplanRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viwKrisenplanRowDeletingEvent) Is Nothing) Then
                RaiseEvent viwKrisenplanRowDeleting(Me, New viwKrisenplanRowChangeEvent(CType(e.Row,viwKrisenplanRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveviwKrisenplanRow(ByVal row As viwKrisenplanRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "viwKrisenplanDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    Partial Public Class viwAktivePatientenDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "viwAktivePatienten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatid
            End Get
        End Property
        
        Public ReadOnly Property patNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatNummer
            End Get
        End Property
        
        Public ReadOnly Property perName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName1
            End Get
        End Property
        
        Public ReadOnly Property perName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName2
            End Get
        End Property
        
        Public ReadOnly Property kstStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkstStatus
            End Get
        End Property
        
        Public ReadOnly Property titnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitname
            End Get
        End Property
        
        Public ReadOnly Property gkvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvName
            End Get
        End Property
        
        Public ReadOnly Property patIstWeiblichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatIstWeiblich
            End Get
        End Property
        
        Public ReadOnly Property patGeburtstagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatGeburtstag
            End Get
        End Property
        
        Public ReadOnly Property patVersichertennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatVersichertennummer
            End Get
        End Property
        
        Public ReadOnly Property patBemDeckblattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatBemDeckblatt
            End Get
        End Property
        
        Public ReadOnly Property perortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperort
            End Get
        End Property
        
        Public ReadOnly Property perstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperstr
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblDauermedikationVerlaufDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDauermedikationVerlaufRow)
        
        Private columnmdvid As Global.System.Data.DataColumn
        
        Private columnmdvName As Global.System.Data.DataColumn
        
        Private columnmdvGeneric As Global.System.Data.DataColumn
        
        Private columnmdvDosis As Global.System.Data.DataColumn
        
        Private columnmdvZeitplan As Global.System.Data.DataColumn
        
        Private columnmdv_mddid As Global.System.Data.DataColumn
        
        Private columnmdvuser As Global.System.Data.DataColumn
        
        Private columnmdvuserGenehmigt As Global.System.Data.DataColumn
        
        Private columnmdvuserChangeDate As Global.System.Data.DataColumn
        
        Private columnmdvGenehmigtDatum As Global.System.Data.DataColumn
        
        Private columnmdvBemerkung As Global.System.Data.DataColumn
        
        Private columnmdvAnlassAenderung As Global.System.Data.DataColumn
        
        Private columnmdvAnlassAbsetzung As Global.System.Data.DataColumn
        
        Private columnmdvAnzahlDarreichung As Global.System.Data.DataColumn
        
        Private columnmdvTagesDosis As Global.System.Data.DataColumn
        
        Public Event tblDauermedikationVerlaufRowChanging As tblDauermedikationVerlaufRowChangeEventHandler
        
        Public Event tblDauermedikationVerlaufRowChanged As tblDauermedikationVerlaufRowChangeEventHandler
        
        Public Event tblDauermedikationVerlaufRowDeleting As tblDauermedikationVerlaufRowChangeEventHandler
        
        Public Event tblDauermedikationVerlaufRowDeleted As tblDauermedikationVerlaufRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDauermedikationVerlauf"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property mdvidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvid
            End Get
        End Property
        
        Public ReadOnly Property mdvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvName
            End Get
        End Property
        
        Public ReadOnly Property mdvGenericColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvGeneric
            End Get
        End Property
        
        Public ReadOnly Property mdvDosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvDosis
            End Get
        End Property
        
        Public ReadOnly Property mdvZeitplanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvZeitplan
            End Get
        End Property
        
        Public ReadOnly Property mdv_mddidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdv_mddid
            End Get
        End Property
        
        Public ReadOnly Property mdvuserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvuser
            End Get
        End Property
        
        Public ReadOnly Property mdvuserGenehmigtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvuserGenehmigt
            End Get
        End Property
        
        Public ReadOnly Property mdvuserChangeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvuserChangeDate
            End Get
        End Property
        
        Public ReadOnly Property mdvGenehmigtDatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvGenehmigtDatum
            End Get
        End Property
        
        Public ReadOnly Property mdvBemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvBemerkung
            End Get
        End Property
        
        Public ReadOnly Property mdvAnlassAenderungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvAnlassAenderung
            End Get
        End Property
        
        Public ReadOnly Property mdvAnlassAbsetzungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvAnlassAbsetzung
            End Get
        End Property
        
        Public ReadOnly Property mdvAnzahlDarreichungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvAnzahlDarreichung
            End Get
        End Property
        
        Public ReadOnly Property mdvTagesDosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdvTagesDosis
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDauermedikationVerlaufRow
            Get
                Return CType(Me.Rows(index),tblDauermedikationVerlaufRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblDauermedikationVerlaufRow(ByVal row As tblDauermedikationVerlaufRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblDauermedikationVerlaufRow(ByVal mdvName As String, ByVal mdvGeneric As String, ByVal mdvDosis As String, ByVal mdvZeitplan As String, ByVal mdv_mddid As Integer, ByVal mdvuser As String, ByVal mdvuserGenehmigt As String, ByVal mdvuserChangeDate As Date, ByVal mdvGenehmigtDatum As Date, ByVal mdvBemerkung As String, ByVal mdvAnlassAenderung As String, ByVal mdvAnlassAbsetzung As String, ByVal mdvAnzahlDarreichung As String, ByVal mdvTagesDosis As Double) As tblDauermedikationVerlaufRow
            Dim rowtblDauermedikationVerlaufRow As tblDauermedikationVerlaufRow = CType(Me.NewRow,tblDauermedikationVerlaufRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, mdvName, mdvGeneric, mdvDosis, mdvZeitplan, mdv_mddid, mdvuser, mdvuserGenehmigt, mdvuserChangeDate, mdvGenehmigtDatum, mdvBemerkung, mdvAnlassAenderung, mdvAnlassAbsetzung, mdvAnzahlDarreichung, mdvTagesDosis}
            rowtblDauermedikationVerlaufRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDauermedikationVerlaufRow)
            Return rowtblDauermedikationVerlaufRow
        End Function
        
        Public Function FindBymdvid(ByVal mdvid As Integer) As tblDauermedikationVerlaufRow
            Return CType(Me.Rows.Find(New Object() {mdvid}),tblDauermedikationVerlaufRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDauermedikationVerlaufDataTable = CType(MyBase.Clone,tblDauermedikationVerlaufDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDauermedikationVerlaufDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnmdvid = MyBase.Columns("mdvid")
            Me.columnmdvName = MyBase.Columns("mdvName")
            Me.columnmdvGeneric = MyBase.Columns("mdvGeneric")
            Me.columnmdvDosis = MyBase.Columns("mdvDosis")
            Me.columnmdvZeitplan = MyBase.Columns("mdvZeitplan")
            Me.columnmdv_mddid = MyBase.Columns("mdv_mddid")
            Me.columnmdvuser = MyBase.Columns("mdvuser")
            Me.columnmdvuserGenehmigt = MyBase.Columns("mdvuserGenehmigt")
            Me.columnmdvuserChangeDate = MyBase.Columns("mdvuserChangeDate")
            Me.columnmdvGenehmigtDatum = MyBase.Columns("mdvGenehmigtDatum")
            Me.columnmdvBemerkung = MyBase.Columns("mdvBemerkung")
            Me.columnmdvAnlassAenderung = MyBase.Columns("mdvAnlassAenderung")
            Me.columnmdvAnlassAbsetzung = MyBase.Columns("mdvAnlassAbsetzung")
            Me.columnmdvAnzahlDarreichung = MyBase.Columns("mdvAnzahlDarreichung")
            Me.columnmdvTagesDosis = MyBase.Columns("mdvTagesDosis")
        End Sub
        
        Private Sub InitClass()
            Me.columnmdvid = New Global.System.Data.DataColumn("mdvid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvid)
            Me.columnmdvName = New Global.System.Data.DataColumn("mdvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvName)
            Me.columnmdvGeneric = New Global.System.Data.DataColumn("mdvGeneric", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvGeneric)
            Me.columnmdvDosis = New Global.System.Data.DataColumn("mdvDosis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvDosis)
            Me.columnmdvZeitplan = New Global.System.Data.DataColumn("mdvZeitplan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvZeitplan)
            Me.columnmdv_mddid = New Global.System.Data.DataColumn("mdv_mddid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdv_mddid)
            Me.columnmdvuser = New Global.System.Data.DataColumn("mdvuser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvuser)
            Me.columnmdvuserGenehmigt = New Global.System.Data.DataColumn("mdvuserGenehmigt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvuserGenehmigt)
            Me.columnmdvuserChangeDate = New Global.System.Data.DataColumn("mdvuserChangeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvuserChangeDate)
            Me.columnmdvGenehmigtDatum = New Global.System.Data.DataColumn("mdvGenehmigtDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvGenehmigtDatum)
            Me.columnmdvBemerkung = New Global.System.Data.DataColumn("mdvBemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvBemerkung)
            Me.columnmdvAnlassAenderung = New Global.System.Data.DataColumn("mdvAnlassAenderung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvAnlassAenderung)
            Me.columnmdvAnlassAbsetzung = New Global.System.Data.DataColumn("mdvAnlassAbsetzung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvAnlassAbsetzung)
            Me.columnmdvAnzahlDarreichung = New Global.System.Data.DataColumn("mdvAnzahlDarreichung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvAnzahlDarreichung)
            Me.columnmdvTagesDosis = New Global.System.Data.DataColumn("mdvTagesDosis", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdvTagesDosis)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmdvid}, true))
            Me.columnmdvid.AutoIncrement = true
            Me.columnmdvid.AutoIncrementSeed = -1
            Me.columnmdvid.AutoIncrementStep = -1
            Me.columnmdvid.AllowDBNull = false
            Me.columnmdvid.ReadOnly = true
            Me.columnmdvid.Unique = true
            Me.columnmdvName.MaxLength = 255
            Me.columnmdvGeneric.MaxLength = 255
            Me.columnmdvDosis.MaxLength = 1000
            Me.columnmdvZeitplan.MaxLength = 255
            Me.columnmdv_mddid.AllowDBNull = false
            Me.columnmdvuser.AllowDBNull = false
            Me.columnmdvuser.MaxLength = 255
            Me.columnmdvuserGenehmigt.MaxLength = 255
            Me.columnmdvuserChangeDate.AllowDBNull = false
            Me.columnmdvBemerkung.MaxLength = 4000
            Me.columnmdvAnlassAenderung.MaxLength = 1000
            Me.columnmdvAnlassAbsetzung.MaxLength = 1000
            Me.columnmdvAnzahlDarreichung.MaxLength = 255
        End Sub
        
        Public Function NewtblDauermedikationVerlaufRow() As tblDauermedikationVerlaufRow
            Return CType(Me.NewRow,tblDauermedikationVerlaufRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDauermedikationVerlaufRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDauermedikationVerlaufRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblDauermedikationVerlaufRowChangedEvent) Is Nothing) Then
                RaiseEvent tblDauermedikationVerlaufRowChanged(Me, New tblDauermedikationVerlaufRowChangeEvent(CType(e.Row,tblDauermedikationVerlaufRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblDauermedikationVerlaufRowChangingEvent) Is Nothing) Then
                RaiseEvent tblDauermedikationVerlaufRowChanging(Me, New tblDauermedikationVerlaufRowChangeEvent(CType(e.Row,tblDauermedikationVerlaufRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblDauermedikationVerlaufRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblDauermedikationVerlaufRowDeleted(Me, New tblDauermedikationVerlaufRowChangeEvent(CType(e.Row,tblDauermedikationVerlaufRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblDauermedikationVerlaufRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblDauermedikationVerlaufRowDeleting(Me, New tblDauermedikationVerlaufRowChangeEvent(CType(e.Row,tblDauermedikationVerlaufRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblDauermedikationVerlaufRow(ByVal row As tblDauermedikationVerlaufRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblDauermedikationVerlaufDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    Partial Public Class viwLeistungslisteDetailDataTable
        
        Public Event viwLeistungslisteDetailRowChanging As viwLeistungslisteDetailRowChangeEventHandler
        
        Public Event viwLeistungslisteDetailRowChanged As viwLeistungslisteDetailRowChangeEventHandler
        
        Public Event viwLeistungslisteDetailRowDeleting As viwLeistungslisteDetailRowChangeEventHandler
        
        Public Event viwLeistungslisteDetailRowDeleted As viwLeistungslisteDetailRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "viwLeistungslisteDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatid
            End Get
        End Property
        
        Public ReadOnly Property patNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatNummer
            End Get
        End Property
        
        Public ReadOnly Property patIstWeiblichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatIstWeiblich
            End Get
        End Property
        
        Public ReadOnly Property patGeburtstagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatGeburtstag
            End Get
        End Property
        
        Public ReadOnly Property patErstkontaktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatErstkontakt
            End Get
        End Property
        
        Public ReadOnly Property pataktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpataktiv
            End Get
        End Property
        
        Public ReadOnly Property patVersichertennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatVersichertennummer
            End Get
        End Property
        
        Public ReadOnly Property KVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKV
            End Get
        End Property
        
        Public ReadOnly Property PatientZunameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientZuname
            End Get
        End Property
        
        Public ReadOnly Property PatientVornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientVorname
            End Get
        End Property
        
        Public ReadOnly Property PatientStrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientStrasse
            End Get
        End Property
        
        Public ReadOnly Property PatientPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientPLZ
            End Get
        End Property
        
        Public ReadOnly Property PatientOrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientOrt
            End Get
        End Property
        
        Public ReadOnly Property vlfDatumVonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfDatumVon
            End Get
        End Property
        
        Public ReadOnly Property vlfDatumBisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfDatumBis
            End Get
        End Property
        
        Public ReadOnly Property vlfZeitPatientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfZeitPatient
            End Get
        End Property
        
        Public ReadOnly Property vlfZeitAngehoerigeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfZeitAngehoerige
            End Get
        End Property
        
        Public ReadOnly Property vlfZeitSystemischColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfZeitSystemisch
            End Get
        End Property
        
        Public ReadOnly Property vlfBeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfBeschreibung
            End Get
        End Property
        
        Public ReadOnly Property vlfFahrtZeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfFahrtZeit
            End Get
        End Property
        
        Public ReadOnly Property vlfKilometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfKilometer
            End Get
        End Property
        
        Public ReadOnly Property vlfHausbesuchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfHausbesuch
            End Get
        End Property
        
        Public ReadOnly Property PatientTitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientTitel
            End Get
        End Property
        
        Public ReadOnly Property MitarbeiterTitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitarbeiterTitel
            End Get
        End Property
        
        Public ReadOnly Property MitarbeiterZunameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitarbeiterZuname
            End Get
        End Property
        
        Public ReadOnly Property MitarbeiterVornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitarbeiterVorname
            End Get
        End Property
        
        Public ReadOnly Property lsttextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlsttext
            End Get
        End Property
        
        Public ReadOnly Property vlfIstRufBereitschaftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfIstRufBereitschaft
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwLeistungslisteDetailRow
            Get
                Return CType(Me.Rows(index),viwLeistungslisteDetailRow)
            End Get
        End Property
        
        Public Overloads Sub AddviwLeistungslisteDetailRow(ByVal row As viwLeistungslisteDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddviwLeistungslisteDetailRow(ByVal patid As Integer, ByVal patNummer As String, ByVal patIstWeiblich As Boolean, ByVal patGeburtstag As Date, ByVal patErstkontakt As Date, ByVal pataktiv As Boolean, ByVal patVersichertennummer As String, ByVal KV As String, ByVal PatientZuname As String, ByVal PatientVorname As String, ByVal PatientStrasse As String, ByVal PatientPLZ As String, ByVal PatientOrt As String, ByVal vlfDatumVon As Date, ByVal vlfDatumBis As Date, ByVal vlfZeitPatient As Decimal, ByVal vlfZeitAngehoerige As Decimal, ByVal vlfZeitSystemisch As Decimal, ByVal vlfBeschreibung As String, ByVal vlfFahrtZeit As Decimal, ByVal vlfKilometer As Decimal, ByVal vlfHausbesuch As Boolean, ByVal PatientTitel As String, ByVal MitarbeiterTitel As String, ByVal MitarbeiterZuname As String, ByVal MitarbeiterVorname As String, ByVal lsttext As String, ByVal vlfIstRufBereitschaft As Boolean) As viwLeistungslisteDetailRow
            Dim rowviwLeistungslisteDetailRow As viwLeistungslisteDetailRow = CType(Me.NewRow,viwLeistungslisteDetailRow)
            Dim columnValuesArray() As Object = New Object() {patid, patNummer, patIstWeiblich, patGeburtstag, patErstkontakt, pataktiv, patVersichertennummer, KV, PatientZuname, PatientVorname, PatientStrasse, PatientPLZ, PatientOrt, vlfDatumVon, vlfDatumBis, vlfZeitPatient, vlfZeitAngehoerige, vlfZeitSystemisch, vlfBeschreibung, vlfFahrtZeit, vlfKilometer, vlfHausbesuch, PatientTitel, MitarbeiterTitel, MitarbeiterZuname, MitarbeiterVorname, lsttext, vlfIstRufBereitschaft}
            rowviwLeistungslisteDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwLeistungslisteDetailRow)
            Return rowviwLeistungslisteDetailRow
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwLeistungslisteDetailDataTable = CType(MyBase.Clone,viwLeistungslisteDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwLeistungslisteDetailDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnpatid = MyBase.Columns("patid")
            Me.columnpatNummer = MyBase.Columns("patNummer")
            Me.columnpatIstWeiblich = MyBase.Columns("patIstWeiblich")
            Me.columnpatGeburtstag = MyBase.Columns("patGeburtstag")
            Me.columnpatErstkontakt = MyBase.Columns("patErstkontakt")
            Me.columnpataktiv = MyBase.Columns("pataktiv")
            Me.columnpatVersichertennummer = MyBase.Columns("patVersichertennummer")
            Me.columnKV = MyBase.Columns("KV")
            Me.columnPatientZuname = MyBase.Columns("PatientZuname")
            Me.columnPatientVorname = MyBase.Columns("PatientVorname")
            Me.columnPatientStrasse = MyBase.Columns("PatientStrasse")
            Me.columnPatientPLZ = MyBase.Columns("PatientPLZ")
            Me.columnPatientOrt = MyBase.Columns("PatientOrt")
            Me.columnvlfDatumVon = MyBase.Columns("vlfDatumVon")
            Me.columnvlfDatumBis = MyBase.Columns("vlfDatumBis")
            Me.columnvlfZeitPatient = MyBase.Columns("vlfZeitPatient")
            Me.columnvlfZeitAngehoerige = MyBase.Columns("vlfZeitAngehoerige")
            Me.columnvlfZeitSystemisch = MyBase.Columns("vlfZeitSystemisch")
            Me.columnvlfBeschreibung = MyBase.Columns("vlfBeschreibung")
            Me.columnvlfFahrtZeit = MyBase.Columns("vlfFahrtZeit")
            Me.columnvlfKilometer = MyBase.Columns("vlfKilometer")
            Me.columnvlfHausbesuch = MyBase.Columns("vlfHausbesuch")
            Me.columnPatientTitel = MyBase.Columns("PatientTitel")
            Me.columnMitarbeiterTitel = MyBase.Columns("MitarbeiterTitel")
            Me.columnMitarbeiterZuname = MyBase.Columns("MitarbeiterZuname")
            Me.columnMitarbeiterVorname = MyBase.Columns("MitarbeiterVorname")
            Me.columnlsttext = MyBase.Columns("lsttext")
            Me.columnvlfIstRufBereitschaft = MyBase.Columns("vlfIstRufBereitschaft")
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblleistungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblleistungenRow)
        
        Private columnlstid As Global.System.Data.DataColumn
        
        Private columnlsttext As Global.System.Data.DataColumn
        
        Private columnlstZiffer As Global.System.Data.DataColumn
        
        Private columnlst_berID As Global.System.Data.DataColumn
        
        Private columnlstDruckSumme As Global.System.Data.DataColumn
        
        Private columnlstDruckAnzahl As Global.System.Data.DataColumn
        
        Private columnlstDruckReihenfolge As Global.System.Data.DataColumn
        
        Private columnlstActive As Global.System.Data.DataColumn
        
        Public Event tblleistungenRowChanging As tblleistungenRowChangeEventHandler
        
        Public Event tblleistungenRowChanged As tblleistungenRowChangeEventHandler
        
        Public Event tblleistungenRowDeleting As tblleistungenRowChangeEventHandler
        
        Public Event tblleistungenRowDeleted As tblleistungenRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblleistungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property lstidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlstid
            End Get
        End Property
        
        Public ReadOnly Property lsttextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlsttext
            End Get
        End Property
        
        Public ReadOnly Property lstZifferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlstZiffer
            End Get
        End Property
        
        Public ReadOnly Property lst_berIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlst_berID
            End Get
        End Property
        
        Public ReadOnly Property lstDruckSummeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlstDruckSumme
            End Get
        End Property
        
        Public ReadOnly Property lstDruckAnzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlstDruckAnzahl
            End Get
        End Property
        
        Public ReadOnly Property lstDruckReihenfolgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlstDruckReihenfolge
            End Get
        End Property
        
        Public ReadOnly Property lstActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlstActive
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblleistungenRow
            Get
                Return CType(Me.Rows(index),tblleistungenRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblleistungenRow(ByVal row As tblleistungenRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblleistungenRow(ByVal lsttext As String, ByVal lstZiffer As String, ByVal parenttblArbeitsbereicheRowBytblArbeitsbereiche_tblleistungen As tblArbeitsbereicheRow, ByVal lstDruckSumme As Boolean, ByVal lstDruckAnzahl As Boolean, ByVal lstDruckReihenfolge As Integer, ByVal lstActive As Boolean) As tblleistungenRow
            Dim rowtblleistungenRow As tblleistungenRow = CType(Me.NewRow,tblleistungenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, lsttext, lstZiffer, Nothing, lstDruckSumme, lstDruckAnzahl, lstDruckReihenfolge, lstActive}
            If (Not (parenttblArbeitsbereicheRowBytblArbeitsbereiche_tblleistungen) Is Nothing) Then
                columnValuesArray(3) = parenttblArbeitsbereicheRowBytblArbeitsbereiche_tblleistungen(0)
            End If
            rowtblleistungenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblleistungenRow)
            Return rowtblleistungenRow
        End Function
        
        Public Function FindBylstid(ByVal lstid As Integer) As tblleistungenRow
            Return CType(Me.Rows.Find(New Object() {lstid}),tblleistungenRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblleistungenDataTable = CType(MyBase.Clone,tblleistungenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblleistungenDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnlstid = MyBase.Columns("lstid")
            Me.columnlsttext = MyBase.Columns("lsttext")
            Me.columnlstZiffer = MyBase.Columns("lstZiffer")
            Me.columnlst_berID = MyBase.Columns("lst_berID")
            Me.columnlstDruckSumme = MyBase.Columns("lstDruckSumme")
            Me.columnlstDruckAnzahl = MyBase.Columns("lstDruckAnzahl")
            Me.columnlstDruckReihenfolge = MyBase.Columns("lstDruckReihenfolge")
            Me.columnlstActive = MyBase.Columns("lstActive")
        End Sub
        
        Private Sub InitClass()
            Me.columnlstid = New Global.System.Data.DataColumn("lstid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlstid)
            Me.columnlsttext = New Global.System.Data.DataColumn("lsttext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlsttext)
            Me.columnlstZiffer = New Global.System.Data.DataColumn("lstZiffer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlstZiffer)
            Me.columnlst_berID = New Global.System.Data.DataColumn("lst_berID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlst_berID)
            Me.columnlstDruckSumme = New Global.System.Data.DataColumn("lstDruckSumme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlstDruckSumme)
            Me.columnlstDruckAnzahl = New Global.System.Data.DataColumn("lstDruckAnzahl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlstDruckAnzahl)
            Me.columnlstDruckReihenfolge = New Global.System.Data.DataColumn("lstDruckReihenfolge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlstDruckReihenfolge)
            Me.columnlstActive = New Global.System.Data.DataColumn("lstActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlstActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlstid}, true))
            Me.columnlstid.AutoIncrement = true
            Me.columnlstid.AutoIncrementSeed = -1
            Me.columnlstid.AutoIncrementStep = -1
            Me.columnlstid.AllowDBNull = false
            Me.columnlstid.ReadOnly = true
            Me.columnlstid.Unique = true
            Me.columnlsttext.MaxLength = 1000
            Me.columnlstZiffer.MaxLength = 50
            Me.columnlstDruckAnzahl.DefaultValue = CType(false,Boolean)
            Me.columnlstDruckAnzahl.AllowDBNull = false
            Me.columnlstDruckReihenfolge.DefaultValue = CType(0,Integer)
            Me.columnlstDruckReihenfolge.AllowDBNull = false
        End Sub
        
        Public Function NewtblleistungenRow() As tblleistungenRow
            Return CType(Me.NewRow,tblleistungenRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblleistungenRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblleistungenRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblleistungenRowChangedEvent) Is Nothing) Then
                RaiseEvent tblleistungenRowChanged(Me, New tblleistungenRowChangeEvent(CType(e.Row,tblleistungenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblleistungenRowChangingEvent) Is Nothing) Then
                RaiseEvent tblleistungenRowChanging(Me, New tblleistungenRowChangeEvent(CType(e.Row,tblleistungenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblleistungenRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblleistungenRowDeleted(Me, New tblleistungenRowChangeEvent(CType(e.Row,tblleistungenRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblleistungenRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblleistungenRowDeleting(Me, New tblleistungenRowChangeEvent(CType(e.Row,tblleistungenRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblleistungenRow(ByVal row As tblleistungenRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblleistungenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    Partial Public Class tblEinheitenDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEinheiten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property eihIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneihID
            End Get
        End Property
        
        Public ReadOnly Property eihBezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneihBezeichnung
            End Get
        End Property
        
        Public ReadOnly Property eihFaktorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneihFaktor
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEinheitenRow
            Get
                Return CType(Me.Rows(index),tblEinheitenRow)
            End Get
        End Property
        
    End Class
    
    Partial Public Class tblErnährungsZugängeDataTable
        
        Public Overloads Function AddtblErnährungsZugängeRow(ByVal erzName As String) As tblErnährungsZugängeRow
            Dim rowtblErnährungsZugängeRow As tblErnährungsZugängeRow = CType(Me.NewRow,tblErnährungsZugängeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, erzName}
            rowtblErnährungsZugängeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblErnährungsZugängeRow)
            Return rowtblErnährungsZugängeRow
        End Function
        
        Public Function FindByerzId(ByVal erzId As Integer) As tblErnährungsZugängeRow
            Return CType(Me.Rows.Find(New Object() {erzId}),tblErnährungsZugängeRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblErnährungsZugängeDataTable = CType(MyBase.Clone,tblErnährungsZugängeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblErnährungsZugängeDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnerzId = MyBase.Columns("erzId")
            Me.columnerzName = MyBase.Columns("erzName")
        End Sub
        
        Private Sub InitClass()
            Me.columnerzId = New Global.System.Data.DataColumn("erzId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerzId)
            Me.columnerzName = New Global.System.Data.DataColumn("erzName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerzName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnerzId}, true))
            Me.columnerzId.AutoIncrement = true
            Me.columnerzId.AutoIncrementSeed = -1
            Me.columnerzId.AutoIncrementStep = -1
            Me.columnerzId.AllowDBNull = false
            Me.columnerzId.ReadOnly = true
            Me.columnerzId.Unique = true
        End Sub
        
        Public Function NewtblErnährungsZugängeRow() As tblErnährungsZugängeRow
            Return CType(Me.NewRow,tblErnährungsZugängeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblErnährungsZugängeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblErnährungsZugängeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblErnährungsZugängeRowChangedEvent) Is Nothing) Then
                RaiseEvent tblErnährungsZugängeRowChanged(Me, New tblErnährungsZugängeRowChangeEvent(CType(e.Row,tblErnährungsZugängeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblErnährungsZugängeRowChangingEvent) Is Nothing) Then
                RaiseEvent tblErnährungsZugängeRowChanging(Me, New tblErnährungsZugängeRowChangeEvent(CType(e.Row,tblErnährungsZugängeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblErnährungsZugängeRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblErnährungsZugängeRowDeleted(Me, New tblErnährungsZugängeRowChangeEvent(CType(e.Row,tblErnährungsZugängeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblErnährungsZugängeRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblErnährungsZugängeRowDeleting(Me, New tblErnährungsZugängeRowChangeEvent(CType(e.Row,tblErnährungsZugängeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemovetblErnährungsZugängeRow(ByVal row As tblErnährungsZugängeRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblErnährungsZugängeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    Partial Public Class tblBeatmungsgeräteDataTable
        
        Private columnbegId As Global.System.Data.DataColumn
        
        Private columnbegName As Global.System.Data.DataColumn
        
        Private columnbegKommentar As Global.System.Data.DataColumn
        
        Public Event tblBeatmungsgeräteRowChanging As tblBeatmungsgeräteRowChangeEventHandler
        
        Public Event tblBeatmungsgeräteRowChanged As tblBeatmungsgeräteRowChangeEventHandler
        
        Public Event tblBeatmungsgeräteRowDeleting As tblBeatmungsgeräteRowChangeEventHandler
        
        Public Event tblBeatmungsgeräteRowDeleted As tblBeatmungsgeräteRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBeatmungsgeräte"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public ReadOnly Property begIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbegId
            End Get
        End Property
        
        Public ReadOnly Property begNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbegName
            End Get
        End Property
        
        Public ReadOnly Property begKommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbegKommentar
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBeatmungsgeräteRow
            Get
                Return CType(Me.Rows(index),tblBeatmungsgeräteRow)
            End Get
        End Property
        
        Public Overloads Sub AddtblBeatmungsgeräteRow(ByVal row As tblBeatmungsgeräteRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblBeatmungsgeräteRow(ByVal begName As String, ByVal begKommentar As String) As tblBeatmungsgeräteRow
            Dim rowtblBeatmungsgeräteRow As tblBeatmungsgeräteRow = CType(Me.NewRow,tblBeatmungsgeräteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, begName, begKommentar}
            rowtblBeatmungsgeräteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBeatmungsgeräteRow)
            Return rowtblBeatmungsgeräteRow
        End Function
        
        Public Function FindBybegId(ByVal begId As Integer) As tblBeatmungsgeräteRow
            Return CType(Me.Rows.Find(New Object() {begId}),tblBeatmungsgeräteRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBeatmungsgeräteDataTable = CType(MyBase.Clone,tblBeatmungsgeräteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBeatmungsgeräteDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnbegId = MyBase.Columns("begId")
            Me.columnbegName = MyBase.Columns("begName")
            Me.columnbegKommentar = MyBase.Columns("begKommentar")
        End Sub
        
        Private Sub InitClass()
            Me.columnbegId = New Global.System.Data.DataColumn("begId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbegId)
            Me.columnbegName = New Global.System.Data.DataColumn("begName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbegName)
            Me.columnbegKommentar = New Global.System.Data.DataColumn("begKommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbegKommentar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbegId}, true))
            Me.columnbegId.AutoIncrement = true
            Me.columnbegId.AutoIncrementSeed = -1
            Me.columnbegId.AutoIncrementStep = -1
            Me.columnbegId.AllowDBNull = false
            Me.columnbegId.ReadOnly = true
            Me.columnbegId.Unique = true
        End Sub
        
        Public Function NewtblBeatmungsgeräteRow() As tblBeatmungsgeräteRow
            Return CType(Me.NewRow,tblBeatmungsgeräteRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBeatmungsgeräteRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBeatmungsgeräteRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblBeatmungsgeräteRowChangedEvent) Is Nothing) Then
                RaiseEvent tblBeatmungsgeräteRowChanged(Me, New tblBeatmungsgeräteRowChangeEvent(CType(e.Row,tblBeatmungsgeräteRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblBeatmungsgeräteRowChangingEvent) Is Nothing) Then
                RaiseEvent tblBeatmungsgeräteRowChanging(Me, New tblBeatmungsgeräteRowChangeEvent(CType(e.Row,tblBeatmungsgeräteRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblBeatmungsgeräteRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblBeatmungsgeräteRowDeleted(Me, New tblBeatmungsgeräteRowChangeEvent(CType(e.Row,tblBeatmungsgeräteRow), e.Action))
            End If
        End Sub
        
    End Class
    
    Partial Public Class tblKrankenkassenRow
        
        Public Property gkvEmailASP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblKrankenkassen.gkvEmailASPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvEmailASP in Tabelle tblKrankenkassen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKrankenkassen.gkvEmailASPColumn) = value
            End Set
        End Property
        
        Public Property gkvURL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblKrankenkassen.gkvURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvURL in Tabelle tblKrankenkassen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKrankenkassen.gkvURLColumn) = value
            End Set
        End Property
        
        Public Property gkvBetriebsNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblKrankenkassen.gkvBetriebsNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvBetriebsNummer in Tabelle tblKrankenkassen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKrankenkassen.gkvBetriebsNummerColumn) = value
            End Set
        End Property
        
        Public Property gkvBetriebsNummerOst() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblKrankenkassen.gkvBetriebsNummerOstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvBetriebsNummerOst in Tabelle tblKrankenkassen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKrankenkassen.gkvBetriebsNummerOstColumn) = value
            End Set
        End Property
        
        Public Property gkvaktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblKrankenkassen.gkvaktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvaktiv in Tabelle tblKrankenkassen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKrankenkassen.gkvaktivColumn) = value
            End Set
        End Property
        
        Public Function IsgkvNameNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvNameColumn)
        End Function
        
        Public Sub SetgkvNameNull()
            Me(Me.tabletblKrankenkassen.gkvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvStrasseNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvStrasseColumn)
        End Function
        
        Public Sub SetgkvStrasseNull()
            Me(Me.tabletblKrankenkassen.gkvStrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvPLZNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvPLZColumn)
        End Function
        
        Public Sub SetgkvPLZNull()
            Me(Me.tabletblKrankenkassen.gkvPLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvOrtNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvOrtColumn)
        End Function
        
        Public Sub SetgkvOrtNull()
            Me(Me.tabletblKrankenkassen.gkvOrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvTelefonNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvTelefonColumn)
        End Function
        
        Public Sub SetgkvTelefonNull()
            Me(Me.tabletblKrankenkassen.gkvTelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvFaxNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvFaxColumn)
        End Function
        
        Public Sub SetgkvFaxNull()
            Me(Me.tabletblKrankenkassen.gkvFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvEmailColumn)
        End Function
        
        Public Sub SetgkvEmailNull()
            Me(Me.tabletblKrankenkassen.gkvEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvNameASPNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvNameASPColumn)
        End Function
        
        Public Sub SetgkvNameASPNull()
            Me(Me.tabletblKrankenkassen.gkvNameASPColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvTelefonASPNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvTelefonASPColumn)
        End Function
        
        Public Sub SetgkvTelefonASPNull()
            Me(Me.tabletblKrankenkassen.gkvTelefonASPColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvFaxASPNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvFaxASPColumn)
        End Function
        
        Public Sub SetgkvFaxASPNull()
            Me(Me.tabletblKrankenkassen.gkvFaxASPColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvEmailASPNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvEmailASPColumn)
        End Function
        
        Public Sub SetgkvEmailASPNull()
            Me(Me.tabletblKrankenkassen.gkvEmailASPColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvURLNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvURLColumn)
        End Function
        
        Public Sub SetgkvURLNull()
            Me(Me.tabletblKrankenkassen.gkvURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvBetriebsNummerNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvBetriebsNummerColumn)
        End Function
        
        Public Sub SetgkvBetriebsNummerNull()
            Me(Me.tabletblKrankenkassen.gkvBetriebsNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvBetriebsNummerOstNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvBetriebsNummerOstColumn)
        End Function
        
        Public Sub SetgkvBetriebsNummerOstNull()
            Me(Me.tabletblKrankenkassen.gkvBetriebsNummerOstColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvaktivNull() As Boolean
            Return Me.IsNull(Me.tabletblKrankenkassen.gkvaktivColumn)
        End Function
        
        Public Sub SetgkvaktivNull()
            Me(Me.tabletblKrankenkassen.gkvaktivColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblKassenStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblKassenStatus As tblKassenStatusDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblKassenStatus = CType(Me.Table,tblKassenStatusDataTable)
        End Sub
        
        Public Property kstid() As Integer
            Get
                Return CType(Me(Me.tabletblKassenStatus.kstidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblKassenStatus.kstidColumn) = value
            End Set
        End Property
        
        Public Property kstStatus() As String
            Get
                Return CType(Me(Me.tabletblKassenStatus.kstStatusColumn),String)
            End Get
            Set
                Me(Me.tabletblKassenStatus.kstStatusColumn) = value
            End Set
        End Property
        
        Public Property kstAktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblKassenStatus.kstAktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kstAktiv in Tabelle tblKassenStatus ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKassenStatus.kstAktivColumn) = value
            End Set
        End Property
        
        Public Function IskstAktivNull() As Boolean
            Return Me.IsNull(Me.tabletblKassenStatus.kstAktivColumn)
        End Function
        
        Public Sub SetkstAktivNull()
            Me(Me.tabletblKassenStatus.kstAktivColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblBetreuungsnetzRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBetreuungsnetz As tblBetreuungsnetzDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBetreuungsnetz = CType(Me.Table,tblBetreuungsnetzDataTable)
        End Sub
        
        Public Property btnid() As Integer
            Get
                Return CType(Me(Me.tabletblBetreuungsnetz.btnidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBetreuungsnetz.btnidColumn) = value
            End Set
        End Property
        
        Public Property btnName() As String
            Get
                Return CType(Me(Me.tabletblBetreuungsnetz.btnNameColumn),String)
            End Get
            Set
                Me(Me.tabletblBetreuungsnetz.btnNameColumn) = value
            End Set
        End Property
        
        Public Property btnAuswertungsfeld() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBetreuungsnetz.btnAuswertungsfeldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte btnAuswertungsfeld in Tabelle tblBetreuungsnetz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBetreuungsnetz.btnAuswertungsfeldColumn) = value
            End Set
        End Property
        
        Public Property btnAktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblBetreuungsnetz.btnAktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte btnAktiv in Tabelle tblBetreuungsnetz ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBetreuungsnetz.btnAktivColumn) = value
            End Set
        End Property
        
        Public Function IsbtnAuswertungsfeldNull() As Boolean
            Return Me.IsNull(Me.tabletblBetreuungsnetz.btnAuswertungsfeldColumn)
        End Function
        
        Public Sub SetbtnAuswertungsfeldNull()
            Me(Me.tabletblBetreuungsnetz.btnAuswertungsfeldColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsbtnAktivNull() As Boolean
            Return Me.IsNull(Me.tabletblBetreuungsnetz.btnAktivColumn)
        End Function
        
        Public Sub SetbtnAktivNull()
            Me(Me.tabletblBetreuungsnetz.btnAktivColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblArbeitsbereicheRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblArbeitsbereiche As tblArbeitsbereicheDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblArbeitsbereiche = CType(Me.Table,tblArbeitsbereicheDataTable)
        End Sub
        
        Public Property berid() As Integer
            Get
                Return CType(Me(Me.tabletblArbeitsbereiche.beridColumn),Integer)
            End Get
            Set
                Me(Me.tabletblArbeitsbereiche.beridColumn) = value
            End Set
        End Property
        
        Public Property bername() As String
            Get
                Return CType(Me(Me.tabletblArbeitsbereiche.bernameColumn),String)
            End Get
            Set
                Me(Me.tabletblArbeitsbereiche.bernameColumn) = value
            End Set
        End Property
        
        Public Function GettblleistungenRows() As tblleistungenRow()
            If (Me.Table.ChildRelations("tblArbeitsbereiche_tblleistungen") Is Nothing) Then
                Return New tblleistungenRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblArbeitsbereiche_tblleistungen")),tblleistungenRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblicddiagnosenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblicddiagnosen As tblicddiagnosenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblicddiagnosen = CType(Me.Table,tblicddiagnosenDataTable)
        End Sub
        
        Public Property icdid() As Integer
            Get
                Return CType(Me(Me.tabletblicddiagnosen.icdidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblicddiagnosen.icdidColumn) = value
            End Set
        End Property
        
        Public Property icdtext() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblicddiagnosen.icdtextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdtext in Tabelle tblicddiagnosen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblicddiagnosen.icdtextColumn) = value
            End Set
        End Property
        
        Public Property icdnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblicddiagnosen.icdnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte icdnummer in Tabelle tblicddiagnosen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblicddiagnosen.icdnummerColumn) = value
            End Set
        End Property
        
        Public Function IsicdtextNull() As Boolean
            Return Me.IsNull(Me.tabletblicddiagnosen.icdtextColumn)
        End Function
        
        Public Sub SeticdtextNull()
            Me(Me.tabletblicddiagnosen.icdtextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsicdnummerNull() As Boolean
            Return Me.IsNull(Me.tabletblicddiagnosen.icdnummerColumn)
        End Function
        
        Public Sub SeticdnummerNull()
            Me(Me.tabletblicddiagnosen.icdnummerColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class tblAngehoerigenBeziehungRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAngehoerigenBeziehung = CType(Me.Table,tblAngehoerigenBeziehungDataTable)
        End Sub
        
        Public Property astid() As Integer
            Get
                Return CType(Me(Me.tabletblAngehoerigenBeziehung.astidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAngehoerigenBeziehung.astidColumn) = value
            End Set
        End Property
        
        Public Property astText() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAngehoerigenBeziehung.astTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte astText in Tabelle tblAngehoerigenBeziehung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAngehoerigenBeziehung.astTextColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class icd10_2010Row
        
        Public Function IsicdNummerNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdNummerColumn)
        End Function
        
        Public Sub SeticdNummerNull()
            Me(Me.tableicd10_2010.icdNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsicdSternNummerNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdSternNummerColumn)
        End Function
        
        Public Sub SeticdSternNummerNull()
            Me(Me.tableicd10_2010.icdSternNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsicdZusatzNummerNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdZusatzNummerColumn)
        End Function
        
        Public Sub SeticdZusatzNummerNull()
            Me(Me.tableicd10_2010.icdZusatzNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsicdTextNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdTextColumn)
        End Function
        
        Public Sub SeticdTextNull()
            Me(Me.tableicd10_2010.icdTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsicdAnzeigeNull() As Boolean
            Return Me.IsNull(Me.tableicd10_2010.icdAnzeigeColumn)
        End Function
        
        Public Sub SeticdAnzeigeNull()
            Me(Me.tableicd10_2010.icdAnzeigeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwMedikamentenHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwMedikamentenHistory As viwMedikamentenHistoryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwMedikamentenHistory = CType(Me.Table,viwMedikamentenHistoryDataTable)
        End Sub
        
        Public Property Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwMedikamentenHistory.PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Patient in Tabelle viwMedikamentenHistory ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.PatientColumn) = value
            End Set
        End Property
        
        Public Property Änderungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwMedikamentenHistory.ÄnderungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Änderungen in Tabelle viwMedikamentenHistory ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.ÄnderungenColumn) = value
            End Set
        End Property
        
        Public Property Mitarbeiter() As String
            Get
                Return CType(Me(Me.tableviwMedikamentenHistory.MitarbeiterColumn),String)
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.MitarbeiterColumn) = value
            End Set
        End Property
        
        Public Property Geändert_am() As Date
            Get
                Return CType(Me(Me.tableviwMedikamentenHistory.Geändert_amColumn),Date)
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.Geändert_amColumn) = value
            End Set
        End Property
        
        Public Property Genehmigt_von() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwMedikamentenHistory.Genehmigt_vonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Genehmigt_von in Tabelle viwMedikamentenHistory ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.Genehmigt_vonColumn) = value
            End Set
        End Property
        
        Public Property Genehmigt_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwMedikamentenHistory.Genehmigt_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Genehmigt_am in Tabelle viwMedikamentenHistory ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.Genehmigt_amColumn) = value
            End Set
        End Property
        
        Public Property mch_patid() As Integer
            Get
                Return CType(Me(Me.tableviwMedikamentenHistory.mch_patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.mch_patidColumn) = value
            End Set
        End Property
        
        Public Property mchChangesClass() As Integer
            Get
                Return CType(Me(Me.tableviwMedikamentenHistory.mchChangesClassColumn),Integer)
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.mchChangesClassColumn) = value
            End Set
        End Property
        
        Public Property mchid() As Integer
            Get
                Return CType(Me(Me.tableviwMedikamentenHistory.mchidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwMedikamentenHistory.mchidColumn) = value
            End Set
        End Property
        
        Public Function IsPatientNull() As Boolean
            Return Me.IsNull(Me.tableviwMedikamentenHistory.PatientColumn)
        End Function
        
        Public Sub SetPatientNull()
            Me(Me.tableviwMedikamentenHistory.PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsÄnderungenNull() As Boolean
            Return Me.IsNull(Me.tableviwMedikamentenHistory.ÄnderungenColumn)
        End Function
        
        Public Sub SetÄnderungenNull()
            Me(Me.tableviwMedikamentenHistory.ÄnderungenColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGenehmigt_vonNull() As Boolean
            Return Me.IsNull(Me.tableviwMedikamentenHistory.Genehmigt_vonColumn)
        End Function
        
        Public Sub SetGenehmigt_vonNull()
            Me(Me.tableviwMedikamentenHistory.Genehmigt_vonColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGenehmigt_amNull() As Boolean
            Return Me.IsNull(Me.tableviwMedikamentenHistory.Genehmigt_amColumn)
        End Function
        
        Public Sub SetGenehmigt_amNull()
            Me(Me.tableviwMedikamentenHistory.Genehmigt_amColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblKrisenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblKrisen As tblKrisenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblKrisen = CType(Me.Table,tblKrisenDataTable)
        End Sub
        
        Public Property kriid() As Integer
            Get
                Return CType(Me(Me.tabletblKrisen.kriidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblKrisen.kriidColumn) = value
            End Set
        End Property
        
        Public Property kriName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblKrisen.kriNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kriName in Tabelle tblKrisen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKrisen.kriNameColumn) = value
            End Set
        End Property
        
        Public Function IskriNameNull() As Boolean
            Return Me.IsNull(Me.tabletblKrisen.kriNameColumn)
        End Function
        
        Public Sub SetkriNameNull()
            Me(Me.tabletblKrisen.kriNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwVerlaufPatientenRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwVerlaufPatienten As viwVerlaufPatientenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwVerlaufPatienten = CType(Me.Table,viwVerlaufPatientenDataTable)
        End Sub
        
        Public Property patid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwVerlaufPatienten.patidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patid in Tabelle viwVerlaufPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwVerlaufPatienten.patidColumn) = value
            End Set
        End Property
        
        Public Property patNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwVerlaufPatienten.patNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patNummer in Tabelle viwVerlaufPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwVerlaufPatienten.patNummerColumn) = value
            End Set
        End Property
        
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwVerlaufPatienten.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwVerlaufPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwVerlaufPatienten.perName1Column) = value
            End Set
        End Property
        
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwVerlaufPatienten.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwVerlaufPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwVerlaufPatienten.perName2Column) = value
            End Set
        End Property
        
        Public Property titname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwVerlaufPatienten.titnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte titname in Tabelle viwVerlaufPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwVerlaufPatienten.titnameColumn) = value
            End Set
        End Property
        
        Public Function IspatidNull() As Boolean
            Return Me.IsNull(Me.tableviwVerlaufPatienten.patidColumn)
        End Function
        
        Public Sub SetpatidNull()
            Me(Me.tableviwVerlaufPatienten.patidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatNummerNull() As Boolean
            Return Me.IsNull(Me.tableviwVerlaufPatienten.patNummerColumn)
        End Function
        
        Public Sub SetpatNummerNull()
            Me(Me.tableviwVerlaufPatienten.patNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwVerlaufPatienten.perName1Column)
        End Function
        
        Public Sub SetperName1Null()
            Me(Me.tableviwVerlaufPatienten.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwVerlaufPatienten.perName2Column)
        End Function
        
        Public Sub SetperName2Null()
            Me(Me.tableviwVerlaufPatienten.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstitnameNull() As Boolean
            Return Me.IsNull(Me.tableviwVerlaufPatienten.titnameColumn)
        End Function
        
        Public Sub SettitnameNull()
            Me(Me.tableviwVerlaufPatienten.titnameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class viwBedarfsmedikationRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwBedarfsmedikation = CType(Me.Table,viwBedarfsmedikationDataTable)
        End Sub
        
        Public Property mdbName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwBedarfsmedikation.mdbNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdbName in Tabelle viwBedarfsmedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.mdbNameColumn) = value
            End Set
        End Property
        
        Public Property mdbDosisOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwBedarfsmedikation.mdbDosisOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdbDosisOrg in Tabelle viwBedarfsmedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.mdbDosisOrgColumn) = value
            End Set
        End Property
        
        Public Property mdbIntervallOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwBedarfsmedikation.mdbIntervallOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdbIntervallOrg in Tabelle viwBedarfsmedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.mdbIntervallOrgColumn) = value
            End Set
        End Property
        
        Public Property mdbGeneric() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwBedarfsmedikation.mdbGenericColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdbGeneric in Tabelle viwBedarfsmedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.mdbGenericColumn) = value
            End Set
        End Property
        
        Public Property appname() As String
            Get
                Return CType(Me(Me.tableviwBedarfsmedikation.appnameColumn),String)
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.appnameColumn) = value
            End Set
        End Property
        
        Public Property indname() As String
            Get
                Return CType(Me(Me.tableviwBedarfsmedikation.indnameColumn),String)
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.indnameColumn) = value
            End Set
        End Property
        
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwBedarfsmedikation.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwBedarfsmedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.perName1Column) = value
            End Set
        End Property
        
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwBedarfsmedikation.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwBedarfsmedikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.perName2Column) = value
            End Set
        End Property
        
        Public Property patid() As Integer
            Get
                Return CType(Me(Me.tableviwBedarfsmedikation.patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwBedarfsmedikation.patidColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class viwSymptomeRow
        
        Public Sub SetksgUlzerWundenTumoreNull()
            Me(Me.tableviwSymptome.ksgUlzerWundenTumoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsksgSchmerzSymptomatikNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgSchmerzSymptomatikColumn)
        End Function
        
        Public Sub SetksgSchmerzSymptomatikNull()
            Me(Me.tableviwSymptome.ksgSchmerzSymptomatikColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsksgRespiratKardialSymptomatikNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgRespiratKardialSymptomatikColumn)
        End Function
        
        Public Sub SetksgRespiratKardialSymptomatikNull()
            Me(Me.tableviwSymptome.ksgRespiratKardialSymptomatikColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsksgNeuroPsychoSymptomatikNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgNeuroPsychoSymptomatikColumn)
        End Function
        
        Public Sub SetksgNeuroPsychoSymptomatikNull()
            Me(Me.tableviwSymptome.ksgNeuroPsychoSymptomatikColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsksgUroGenitalSymptomatikNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgUroGenitalSymptomatikColumn)
        End Function
        
        Public Sub SetksgUroGenitalSymptomatikNull()
            Me(Me.tableviwSymptome.ksgUroGenitalSymptomatikColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsksgGastroSymptomatikNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgGastroSymptomatikColumn)
        End Function
        
        Public Sub SetksgGastroSymptomatikNull()
            Me(Me.tableviwSymptome.ksgGastroSymptomatikColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsksgSonstigeSymptomatikNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgSonstigeSymptomatikColumn)
        End Function
        
        Public Sub SetksgSonstigeSymptomatikNull()
            Me(Me.tableviwSymptome.ksgSonstigeSymptomatikColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsksgSonstigesNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksgSonstigesColumn)
        End Function
        
        Public Sub SetksgSonstigesNull()
            Me(Me.tableviwSymptome.ksgSonstigesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isksg_patidNull() As Boolean
            Return Me.IsNull(Me.tableviwSymptome.ksg_patidColumn)
        End Function
        
        Public Sub Setksg_patidNull()
            Me(Me.tableviwSymptome.ksg_patidColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblkommunikationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblkommunikation As tblkommunikationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblkommunikation = CType(Me.Table,tblkommunikationDataTable)
        End Sub
        
        Public Property komid() As Integer
            Get
                Return CType(Me(Me.tabletblkommunikation.komidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblkommunikation.komidColumn) = value
            End Set
        End Property
        
        Public Property komtyp() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblkommunikation.komtypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte komtyp in Tabelle tblkommunikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkommunikation.komtypColumn) = value
            End Set
        End Property
        
        Public Property komeintrag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblkommunikation.komeintragColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte komeintrag in Tabelle tblkommunikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkommunikation.komeintragColumn) = value
            End Set
        End Property
        
        Public Property kom_perid() As Integer
            Get
                Return CType(Me(Me.tabletblkommunikation.kom_peridColumn),Integer)
            End Get
            Set
                Me(Me.tabletblkommunikation.kom_peridColumn) = value
            End Set
        End Property
        
        Public Property kompriorität() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblkommunikation.komprioritätColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kompriorität in Tabelle tblkommunikation ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkommunikation.komprioritätColumn) = value
            End Set
        End Property
        
        Public Function IskomtypNull() As Boolean
            Return Me.IsNull(Me.tabletblkommunikation.komtypColumn)
        End Function
        
        Public Sub SetkomtypNull()
            Me(Me.tabletblkommunikation.komtypColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskomeintragNull() As Boolean
            Return Me.IsNull(Me.tabletblkommunikation.komeintragColumn)
        End Function
        
        Public Sub SetkomeintragNull()
            Me(Me.tabletblkommunikation.komeintragColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskomprioritätNull() As Boolean
            Return Me.IsNull(Me.tabletblkommunikation.komprioritätColumn)
        End Function
        
        Public Sub SetkomprioritätNull()
            Me(Me.tabletblkommunikation.komprioritätColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwFachdienstListeDeckblattRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwFachdienstListeDeckblatt As viwFachdienstListeDeckblattDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwFachdienstListeDeckblatt = CType(Me.Table,viwFachdienstListeDeckblattDataTable)
        End Sub
        
        Public Property btnName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.btnNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte btnName in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.btnNameColumn) = value
            End Set
        End Property
        
        Public Property fdiid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.fdiidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fdiid in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.fdiidColumn) = value
            End Set
        End Property
        
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.perName1Column) = value
            End Set
        End Property
        
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.perName2Column) = value
            End Set
        End Property
        
        Public Property pername3() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.pername3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pername3 in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.pername3Column) = value
            End Set
        End Property
        
        Public Property perplz() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.perplzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.perplzColumn) = value
            End Set
        End Property
        
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.perstrColumn) = value
            End Set
        End Property
        
        Public Property komtyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.komtypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte komtyp in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.komtypColumn) = value
            End Set
        End Property
        
        Public Property komeintrag() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.komeintragColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte komeintrag in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.komeintragColumn) = value
            End Set
        End Property
        
        Public Property kompriorität() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.komprioritätColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kompriorität in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.komprioritätColumn) = value
            End Set
        End Property
        
        Public Property perid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.peridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perid in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.peridColumn) = value
            End Set
        End Property
        
        Public Property pfd_patid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.pfd_patidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pfd_patid in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.pfd_patidColumn) = value
            End Set
        End Property
        
        Public Property perort() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFachdienstListeDeckblatt.perortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perort in Tabelle viwFachdienstListeDeckblatt ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFachdienstListeDeckblatt.perortColumn) = value
            End Set
        End Property
        
        Public Function IsbtnNameNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.btnNameColumn)
        End Function
        
        Public Sub SetbtnNameNull()
            Me(Me.tableviwFachdienstListeDeckblatt.btnNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsfdiidNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.fdiidColumn)
        End Function
        
        Public Sub SetfdiidNull()
            Me(Me.tableviwFachdienstListeDeckblatt.fdiidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.perName1Column)
        End Function
        
        Public Sub SetperName1Null()
            Me(Me.tableviwFachdienstListeDeckblatt.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.perName2Column)
        End Function
        
        Public Sub SetperName2Null()
            Me(Me.tableviwFachdienstListeDeckblatt.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispername3Null() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.pername3Column)
        End Function
        
        Public Sub Setpername3Null()
            Me(Me.tableviwFachdienstListeDeckblatt.pername3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperplzNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.perplzColumn)
        End Function
        
        Public Sub SetperplzNull()
            Me(Me.tableviwFachdienstListeDeckblatt.perplzColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.perstrColumn)
        End Function
        
        Public Sub SetperstrNull()
            Me(Me.tableviwFachdienstListeDeckblatt.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskomtypNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.komtypColumn)
        End Function
        
        Public Sub SetkomtypNull()
            Me(Me.tableviwFachdienstListeDeckblatt.komtypColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskomeintragNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.komeintragColumn)
        End Function
        
        Public Sub SetkomeintragNull()
            Me(Me.tableviwFachdienstListeDeckblatt.komeintragColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskomprioritätNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.komprioritätColumn)
        End Function
        
        Public Sub SetkomprioritätNull()
            Me(Me.tableviwFachdienstListeDeckblatt.komprioritätColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperidNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.peridColumn)
        End Function
        
        Public Sub SetperidNull()
            Me(Me.tableviwFachdienstListeDeckblatt.peridColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispfd_patidNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.pfd_patidColumn)
        End Function
        
        Public Sub Setpfd_patidNull()
            Me(Me.tableviwFachdienstListeDeckblatt.pfd_patidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperortNull() As Boolean
            Return Me.IsNull(Me.tableviwFachdienstListeDeckblatt.perortColumn)
        End Function
        
        Public Sub SetperortNull()
            Me(Me.tableviwFachdienstListeDeckblatt.perortColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class viwFachdienstListeOhneTelRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwFachdienstListeOhneTel = CType(Me.Table,viwFachdienstListeOhneTelDataTable)
        End Sub
        
        Public Property btnName() As String
            Get
                Return CType(Me(Me.tableviwFachdienstListeOhneTel.btnNameColumn),String)
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.btnNameColumn) = value
            End Set
        End Property
        
        Public Property fdiid() As Integer
            Get
                Return CType(Me(Me.tableviwFachdienstListeOhneTel.fdiidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwFachdienstListeOhneTel.fdiidColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class viwAngehoerigeOhneTelRow
        
        Public Sub SetperOrtNull()
            Me(Me.tableviwAngehoerigeOhneTel.perOrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperRolleNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.perRolleColumn)
        End Function
        
        Public Sub SetperRolleNull()
            Me(Me.tableviwAngehoerigeOhneTel.perRolleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isang_astidNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.ang_astidColumn)
        End Function
        
        Public Sub Setang_astidNull()
            Me(Me.tableviwAngehoerigeOhneTel.ang_astidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.perName1Column)
        End Function
        
        Public Sub SetperName1Null()
            Me(Me.tableviwAngehoerigeOhneTel.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.perName2Column)
        End Function
        
        Public Sub SetperName2Null()
            Me(Me.tableviwAngehoerigeOhneTel.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.Expr1Column)
        End Function
        
        Public Sub SetExpr1Null()
            Me(Me.tableviwAngehoerigeOhneTel.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.perstrColumn)
        End Function
        
        Public Sub SetperstrNull()
            Me(Me.tableviwAngehoerigeOhneTel.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperplzNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.perplzColumn)
        End Function
        
        Public Sub SetperplzNull()
            Me(Me.tableviwAngehoerigeOhneTel.perplzColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isang_PeridNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.ang_PeridColumn)
        End Function
        
        Public Sub Setang_PeridNull()
            Me(Me.tableviwAngehoerigeOhneTel.ang_PeridColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstitnameNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigeOhneTel.titnameColumn)
        End Function
        
        Public Sub SettitnameNull()
            Me(Me.tableviwAngehoerigeOhneTel.titnameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwAngehoerigenListeHauptTelRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwAngehoerigenListeHauptTel As viwAngehoerigenListeHauptTelDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwAngehoerigenListeHauptTel = CType(Me.Table,viwAngehoerigenListeHauptTelDataTable)
        End Sub
        
        Public Property perName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.perNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.perNameColumn) = value
            End Set
        End Property
        
        Public Property perOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.perOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perOrt in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.perOrtColumn) = value
            End Set
        End Property
        
        Public Property perRolle() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.perRolleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perRolle in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.perRolleColumn) = value
            End Set
        End Property
        
        Public Property ang_patid() As Integer
            Get
                Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.ang_patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.ang_patidColumn) = value
            End Set
        End Property
        
        Public Property ang_astid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.ang_astidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ang_astid in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.ang_astidColumn) = value
            End Set
        End Property
        
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.perName1Column) = value
            End Set
        End Property
        
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.perName2Column) = value
            End Set
        End Property
        
        Public Property Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.OrtColumn) = value
            End Set
        End Property
        
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.perstrColumn) = value
            End Set
        End Property
        
        Public Property perid() As Integer
            Get
                Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.peridColumn),Integer)
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.peridColumn) = value
            End Set
        End Property
        
        Public Property ang_Perid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.ang_PeridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ang_Perid in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.ang_PeridColumn) = value
            End Set
        End Property
        
        Public Property angid() As Integer
            Get
                Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.angidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.angidColumn) = value
            End Set
        End Property
        
        Public Property titname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.titnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte titname in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.titnameColumn) = value
            End Set
        End Property
        
        Public Property Pflegestatus() As String
            Get
                Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.PflegestatusColumn),String)
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.PflegestatusColumn) = value
            End Set
        End Property
        
        Public Property Rechtsstatus() As String
            Get
                Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.RechtsstatusColumn),String)
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.RechtsstatusColumn) = value
            End Set
        End Property
        
        Public Property komeintrag() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAngehoerigenListeHauptTel.komeintragColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte komeintrag in Tabelle viwAngehoerigenListeHauptTel ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAngehoerigenListeHauptTel.komeintragColumn) = value
            End Set
        End Property
        
        Public Function IsperNameNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.perNameColumn)
        End Function
        
        Public Sub SetperNameNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.perNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperOrtNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.perOrtColumn)
        End Function
        
        Public Sub SetperOrtNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.perOrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperRolleNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.perRolleColumn)
        End Function
        
        Public Sub SetperRolleNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.perRolleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isang_astidNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.ang_astidColumn)
        End Function
        
        Public Sub Setang_astidNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.ang_astidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.perName1Column)
        End Function
        
        Public Sub SetperName1Null()
            Me(Me.tableviwAngehoerigenListeHauptTel.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.perName2Column)
        End Function
        
        Public Sub SetperName2Null()
            Me(Me.tableviwAngehoerigenListeHauptTel.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOrtNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.OrtColumn)
        End Function
        
        Public Sub SetOrtNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.OrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.perstrColumn)
        End Function
        
        Public Sub SetperstrNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isang_PeridNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.ang_PeridColumn)
        End Function
        
        Public Sub Setang_PeridNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.ang_PeridColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstitnameNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.titnameColumn)
        End Function
        
        Public Sub SettitnameNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.titnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskomeintragNull() As Boolean
            Return Me.IsNull(Me.tableviwAngehoerigenListeHauptTel.komeintragColumn)
        End Function
        
        Public Sub SetkomeintragNull()
            Me(Me.tableviwAngehoerigenListeHauptTel.komeintragColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwDiagnosenRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwDiagnosen As viwDiagnosenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwDiagnosen = CType(Me.Table,viwDiagnosenDataTable)
        End Sub
        
        Public Property vdgNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDiagnosen.vdgNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vdgNummer in Tabelle viwDiagnosen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDiagnosen.vdgNummerColumn) = value
            End Set
        End Property
        
        Public Property vdgText() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwDiagnosen.vdgTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vdgText in Tabelle viwDiagnosen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDiagnosen.vdgTextColumn) = value
            End Set
        End Property
        
        Public Property vdgIstHauptdiagnose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwDiagnosen.vdgIstHauptdiagnoseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vdgIstHauptdiagnose in Tabelle viwDiagnosen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwDiagnosen.vdgIstHauptdiagnoseColumn) = value
            End Set
        End Property
        
        Public Property voz_patID() As Integer
            Get
                Return CType(Me(Me.tableviwDiagnosen.voz_patIDColumn),Integer)
            End Get
            Set
                Me(Me.tableviwDiagnosen.voz_patIDColumn) = value
            End Set
        End Property
        
        Public Function IsvdgNummerNull() As Boolean
            Return Me.IsNull(Me.tableviwDiagnosen.vdgNummerColumn)
        End Function
        
        Public Sub SetvdgNummerNull()
            Me(Me.tableviwDiagnosen.vdgNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvdgTextNull() As Boolean
            Return Me.IsNull(Me.tableviwDiagnosen.vdgTextColumn)
        End Function
        
        Public Sub SetvdgTextNull()
            Me(Me.tableviwDiagnosen.vdgTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvdgIstHauptdiagnoseNull() As Boolean
            Return Me.IsNull(Me.tableviwDiagnosen.vdgIstHauptdiagnoseColumn)
        End Function
        
        Public Sub SetvdgIstHauptdiagnoseNull()
            Me(Me.tableviwDiagnosen.vdgIstHauptdiagnoseColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwKrisenplanRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwKrisenplan As viwKrisenplanDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwKrisenplan = CType(Me.Table,viwKrisenplanDataTable)
        End Sub
        
        Public Property kriName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwKrisenplan.kriNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kriName in Tabelle viwKrisenplan ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwKrisenplan.kriNameColumn) = value
            End Set
        End Property
        
        Public Property krp_patid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwKrisenplan.krp_patidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte krp_patid in Tabelle viwKrisenplan ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwKrisenplan.krp_patidColumn) = value
            End Set
        End Property
        
        Public Property krpMassnahmeOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwKrisenplan.krpMassnahmeOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte krpMassnahmeOrg in Tabelle viwKrisenplan ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwKrisenplan.krpMassnahmeOrgColumn) = value
            End Set
        End Property
        
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwKrisenplan.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwKrisenplan ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwKrisenplan.perName1Column) = value
            End Set
        End Property
        
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwKrisenplan.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwKrisenplan ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwKrisenplan.perName2Column) = value
            End Set
        End Property
        
        Public Property titname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwKrisenplan.titnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte titname in Tabelle viwKrisenplan ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwKrisenplan.titnameColumn) = value
            End Set
        End Property
        
        Public Function IskriNameNull() As Boolean
            Return Me.IsNull(Me.tableviwKrisenplan.kriNameColumn)
        End Function
        
        Public Sub SetkriNameNull()
            Me(Me.tableviwKrisenplan.kriNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iskrp_patidNull() As Boolean
            Return Me.IsNull(Me.tableviwKrisenplan.krp_patidColumn)
        End Function
        
        Public Sub Setkrp_patidNull()
            Me(Me.tableviwKrisenplan.krp_patidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskrpMassnahmeOrgNull() As Boolean
            Return Me.IsNull(Me.tableviwKrisenplan.krpMassnahmeOrgColumn)
        End Function
        
        Public Sub SetkrpMassnahmeOrgNull()
            Me(Me.tableviwKrisenplan.krpMassnahmeOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwKrisenplan.perName1Column)
        End Function
        
        Public Sub SetperName1Null()
            Me(Me.tableviwKrisenplan.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwKrisenplan.perName2Column)
        End Function
        
        Public Sub SetperName2Null()
            Me(Me.tableviwKrisenplan.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstitnameNull() As Boolean
            Return Me.IsNull(Me.tableviwKrisenplan.titnameColumn)
        End Function
        
        Public Sub SettitnameNull()
            Me(Me.tableviwKrisenplan.titnameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class viwAktivePatientenRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwAktivePatienten = CType(Me.Table,viwAktivePatientenDataTable)
        End Sub
        
        Public Property patid() As Integer
            Get
                Return CType(Me(Me.tableviwAktivePatienten.patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwAktivePatienten.patidColumn) = value
            End Set
        End Property
        
        Public Property patNummer() As String
            Get
                Return CType(Me(Me.tableviwAktivePatienten.patNummerColumn),String)
            End Get
            Set
                Me(Me.tableviwAktivePatienten.patNummerColumn) = value
            End Set
        End Property
        
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.perName1Column) = value
            End Set
        End Property
        
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.perName2Column) = value
            End Set
        End Property
        
        Public Property kstStatus() As String
            Get
                Return CType(Me(Me.tableviwAktivePatienten.kstStatusColumn),String)
            End Get
            Set
                Me(Me.tableviwAktivePatienten.kstStatusColumn) = value
            End Set
        End Property
        
        Public Property titname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.titnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte titname in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.titnameColumn) = value
            End Set
        End Property
        
        Public Property gkvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.gkvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvName in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.gkvNameColumn) = value
            End Set
        End Property
        
        Public Property patIstWeiblich() As Boolean
            Get
                Return CType(Me(Me.tableviwAktivePatienten.patIstWeiblichColumn),Boolean)
            End Get
            Set
                Me(Me.tableviwAktivePatienten.patIstWeiblichColumn) = value
            End Set
        End Property
        
        Public Property patGeburtstag() As Date
            Get
                Return CType(Me(Me.tableviwAktivePatienten.patGeburtstagColumn),Date)
            End Get
            Set
                Me(Me.tableviwAktivePatienten.patGeburtstagColumn) = value
            End Set
        End Property
        
        Public Property patVersichertennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.patVersichertennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patVersichertennummer in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.patVersichertennummerColumn) = value
            End Set
        End Property
        
        Public Property patBemDeckblatt() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.patBemDeckblattColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patBemDeckblatt in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.patBemDeckblattColumn) = value
            End Set
        End Property
        
        Public Property perort() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.perortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perort in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.perortColumn) = value
            End Set
        End Property
        
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.perstrColumn) = value
            End Set
        End Property
        
        Public Property perplz() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.perplzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.perplzColumn) = value
            End Set
        End Property
        
        Public Property pataktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.pataktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pataktiv in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.pataktivColumn) = value
            End Set
        End Property
        
        Public Property Patientenname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.PatientennameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Patientenname in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.PatientennameColumn) = value
            End Set
        End Property
        
        Public Property gkvBetriebsNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAktivePatienten.gkvBetriebsNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvBetriebsNummer in Tabelle viwAktivePatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAktivePatienten.gkvBetriebsNummerColumn) = value
            End Set
        End Property
        
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.perName1Column)
        End Function
        
        Public Sub SetperName1Null()
            Me(Me.tableviwAktivePatienten.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.perName2Column)
        End Function
        
        Public Sub SetperName2Null()
            Me(Me.tableviwAktivePatienten.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstitnameNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.titnameColumn)
        End Function
        
        Public Sub SettitnameNull()
            Me(Me.tableviwAktivePatienten.titnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvNameNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.gkvNameColumn)
        End Function
        
        Public Sub SetgkvNameNull()
            Me(Me.tableviwAktivePatienten.gkvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatVersichertennummerNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.patVersichertennummerColumn)
        End Function
        
        Public Sub SetpatVersichertennummerNull()
            Me(Me.tableviwAktivePatienten.patVersichertennummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatBemDeckblattNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.patBemDeckblattColumn)
        End Function
        
        Public Sub SetpatBemDeckblattNull()
            Me(Me.tableviwAktivePatienten.patBemDeckblattColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperortNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.perortColumn)
        End Function
        
        Public Sub SetperortNull()
            Me(Me.tableviwAktivePatienten.perortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.perstrColumn)
        End Function
        
        Public Sub SetperstrNull()
            Me(Me.tableviwAktivePatienten.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperplzNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.perplzColumn)
        End Function
        
        Public Sub SetperplzNull()
            Me(Me.tableviwAktivePatienten.perplzColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspataktivNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.pataktivColumn)
        End Function
        
        Public Sub SetpataktivNull()
            Me(Me.tableviwAktivePatienten.pataktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientennameNull() As Boolean
            Return Me.IsNull(Me.tableviwAktivePatienten.PatientennameColumn)
        End Function
        
        Public Sub SetPatientennameNull()
            Me(Me.tableviwAktivePatienten.PatientennameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class viwEinzelfallEvaluation_IRow
        
        Public Property voz_wosID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.voz_wosIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte voz_wosID in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.voz_wosIDColumn) = value
            End Set
        End Property
        
        Public Property vozIstKH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozIstKHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozIstKH in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozIstKHColumn) = value
            End Set
        End Property
        
        Public Property vozPatWunschErfuellt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozPatWunschErfuelltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozPatWunschErfuellt in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozPatWunschErfuelltColumn) = value
            End Set
        End Property
        
        Public Property vozSterbeortNachWunsch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.vozSterbeortNachWunschColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozSterbeortNachWunsch in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.vozSterbeortNachWunschColumn) = value
            End Set
        End Property
        
        Public Property gleText() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.gleTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gleText in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.gleTextColumn) = value
            End Set
        End Property
        
        Public Property pat_gleid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.pat_gleidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pat_gleid in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.pat_gleidColumn) = value
            End Set
        End Property
        
        Public Property voz_pweid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.voz_pweidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte voz_pweid in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.voz_pweidColumn) = value
            End Set
        End Property
        
        Public Property voi_masid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.voi_masidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte voi_masid in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.voi_masidColumn) = value
            End Set
        End Property
        
        Public Property patSterbedatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.patSterbedatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patSterbedatum in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.patSterbedatumColumn) = value
            End Set
        End Property
        
        Public Property Geburtsjahr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwEinzelfallEvaluation_I.GeburtsjahrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geburtsjahr in Tabelle viwEinzelfallEvaluation_I ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.GeburtsjahrColumn) = value
            End Set
        End Property
        
        Public Property patIstWeiblich() As Boolean
            Get
                Return CType(Me(Me.tableviwEinzelfallEvaluation_I.patIstWeiblichColumn),Boolean)
            End Get
            Set
                Me(Me.tableviwEinzelfallEvaluation_I.patIstWeiblichColumn) = value
            End Set
        End Property
        
        Public Function IsgkvNameNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.gkvNameColumn)
        End Function
        
        Public Sub SetgkvNameNull()
            Me(Me.tableviwEinzelfallEvaluation_I.gkvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvBetriebsNummerNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.gkvBetriebsNummerColumn)
        End Function
        
        Public Sub SetgkvBetriebsNummerNull()
            Me(Me.tableviwEinzelfallEvaluation_I.gkvBetriebsNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvdgIstHauptdiagnoseNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vdgIstHauptdiagnoseColumn)
        End Function
        
        Public Sub SetvdgIstHauptdiagnoseNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vdgIstHauptdiagnoseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvdgNummerNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vdgNummerColumn)
        End Function
        
        Public Sub SetvdgNummerNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vdgNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvdgTextNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vdgTextColumn)
        End Function
        
        Public Sub SetvdgTextNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vdgTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvoiIstErstverordnungNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.voiIstErstverordnungColumn)
        End Function
        
        Public Sub SetvoiIstErstverordnungNull()
            Me(Me.tableviwEinzelfallEvaluation_I.voiIstErstverordnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozPflegestufeBeginnNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnColumn)
        End Function
        
        Public Sub SetvozPflegestufeBeginnNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozPflegestufeBeginnBeantragtNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnBeantragtColumn)
        End Function
        
        Public Sub SetvozPflegestufeBeginnBeantragtNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vozPflegestufeBeginnBeantragtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozWunschIstSAPVZielNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vozWunschIstSAPVZielColumn)
        End Function
        
        Public Sub SetvozWunschIstSAPVZielNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vozWunschIstSAPVZielColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozPatientenWunschNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vozPatientenWunschColumn)
        End Function
        
        Public Sub SetvozPatientenWunschNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vozPatientenWunschColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvoiIstKHArztNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.voiIstKHArztColumn)
        End Function
        
        Public Sub SetvoiIstKHArztNull()
            Me(Me.tableviwEinzelfallEvaluation_I.voiIstKHArztColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvoz_wosIDNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.voz_wosIDColumn)
        End Function
        
        Public Sub Setvoz_wosIDNull()
            Me(Me.tableviwEinzelfallEvaluation_I.voz_wosIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozIstKHNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vozIstKHColumn)
        End Function
        
        Public Sub SetvozIstKHNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vozIstKHColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozPatWunschErfuelltNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vozPatWunschErfuelltColumn)
        End Function
        
        Public Sub SetvozPatWunschErfuelltNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vozPatWunschErfuelltColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozSterbeortNachWunschNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.vozSterbeortNachWunschColumn)
        End Function
        
        Public Sub SetvozSterbeortNachWunschNull()
            Me(Me.tableviwEinzelfallEvaluation_I.vozSterbeortNachWunschColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgleTextNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.gleTextColumn)
        End Function
        
        Public Sub SetgleTextNull()
            Me(Me.tableviwEinzelfallEvaluation_I.gleTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispat_gleidNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.pat_gleidColumn)
        End Function
        
        Public Sub Setpat_gleidNull()
            Me(Me.tableviwEinzelfallEvaluation_I.pat_gleidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvoz_pweidNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.voz_pweidColumn)
        End Function
        
        Public Sub Setvoz_pweidNull()
            Me(Me.tableviwEinzelfallEvaluation_I.voz_pweidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvoi_masidNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.voi_masidColumn)
        End Function
        
        Public Sub Setvoi_masidNull()
            Me(Me.tableviwEinzelfallEvaluation_I.voi_masidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatSterbedatumNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.patSterbedatumColumn)
        End Function
        
        Public Sub SetpatSterbedatumNull()
            Me(Me.tableviwEinzelfallEvaluation_I.patSterbedatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGeburtsjahrNull() As Boolean
            Return Me.IsNull(Me.tableviwEinzelfallEvaluation_I.GeburtsjahrColumn)
        End Function
        
        Public Sub SetGeburtsjahrNull()
            Me(Me.tableviwEinzelfallEvaluation_I.GeburtsjahrColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwAnzahlVerordnungenNachMassnahmenRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwAnzahlVerordnungenNachMassnahmen As viwAnzahlVerordnungenNachMassnahmenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwAnzahlVerordnungenNachMassnahmen = CType(Me.Table,viwAnzahlVerordnungenNachMassnahmenDataTable)
        End Sub
        
        Public Property voi_masid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.voi_masidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte voi_masid in Tabelle viwAnzahlVerordnungenNachMassnahmen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.voi_masidColumn) = value
            End Set
        End Property
        
        Public Property Anzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.AnzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl in Tabelle viwAnzahlVerordnungenNachMassnahmen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.AnzahlColumn) = value
            End Set
        End Property
        
        Public Property vozID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.vozIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vozID in Tabelle viwAnzahlVerordnungenNachMassnahmen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.vozIDColumn) = value
            End Set
        End Property
        
        Public Property masPrintText() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.masPrintTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte masPrintText in Tabelle viwAnzahlVerordnungenNachMassnahmen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.masPrintTextColumn) = value
            End Set
        End Property
        
        Public Function Isvoi_masidNull() As Boolean
            Return Me.IsNull(Me.tableviwAnzahlVerordnungenNachMassnahmen.voi_masidColumn)
        End Function
        
        Public Sub Setvoi_masidNull()
            Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.voi_masidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAnzahlNull() As Boolean
            Return Me.IsNull(Me.tableviwAnzahlVerordnungenNachMassnahmen.AnzahlColumn)
        End Function
        
        Public Sub SetAnzahlNull()
            Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.AnzahlColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvozIDNull() As Boolean
            Return Me.IsNull(Me.tableviwAnzahlVerordnungenNachMassnahmen.vozIDColumn)
        End Function
        
        Public Sub SetvozIDNull()
            Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.vozIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsmasPrintTextNull() As Boolean
            Return Me.IsNull(Me.tableviwAnzahlVerordnungenNachMassnahmen.masPrintTextColumn)
        End Function
        
        Public Sub SetmasPrintTextNull()
            Me(Me.tableviwAnzahlVerordnungenNachMassnahmen.masPrintTextColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwPatientenRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwPatienten As viwPatientenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwPatienten = CType(Me.Table,viwPatientenDataTable)
        End Sub
        
        Public Property patid() As Integer
            Get
                Return CType(Me(Me.tableviwPatienten.patidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwPatienten.patidColumn) = value
            End Set
        End Property
        
        Public Property patNummer() As String
            Get
                Return CType(Me(Me.tableviwPatienten.patNummerColumn),String)
            End Get
            Set
                Me(Me.tableviwPatienten.patNummerColumn) = value
            End Set
        End Property
        
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.perName1Column) = value
            End Set
        End Property
        
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.perName2Column) = value
            End Set
        End Property
        
        Public Property kstStatus() As String
            Get
                Return CType(Me(Me.tableviwPatienten.kstStatusColumn),String)
            End Get
            Set
                Me(Me.tableviwPatienten.kstStatusColumn) = value
            End Set
        End Property
        
        Public Property titname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.titnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte titname in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.titnameColumn) = value
            End Set
        End Property
        
        Public Property gkvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.gkvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvName in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.gkvNameColumn) = value
            End Set
        End Property
        
        Public Property patIstWeiblich() As Boolean
            Get
                Return CType(Me(Me.tableviwPatienten.patIstWeiblichColumn),Boolean)
            End Get
            Set
                Me(Me.tableviwPatienten.patIstWeiblichColumn) = value
            End Set
        End Property
        
        Public Property patGeburtstag() As Date
            Get
                Return CType(Me(Me.tableviwPatienten.patGeburtstagColumn),Date)
            End Get
            Set
                Me(Me.tableviwPatienten.patGeburtstagColumn) = value
            End Set
        End Property
        
        Public Property patVersichertennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.patVersichertennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patVersichertennummer in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.patVersichertennummerColumn) = value
            End Set
        End Property
        
        Public Property patBemDeckblatt() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.patBemDeckblattColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patBemDeckblatt in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.patBemDeckblattColumn) = value
            End Set
        End Property
        
        Public Property perort() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.perortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perort in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.perortColumn) = value
            End Set
        End Property
        
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.perstrColumn) = value
            End Set
        End Property
        
        Public Property perplz() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.perplzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.perplzColumn) = value
            End Set
        End Property
        
        Public Property pataktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.pataktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pataktiv in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.pataktivColumn) = value
            End Set
        End Property
        
        Public Property gkvBetriebsNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.gkvBetriebsNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gkvBetriebsNummer in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.gkvBetriebsNummerColumn) = value
            End Set
        End Property
        
        Public Property patZuzahlungsBefreit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwPatienten.patZuzahlungsBefreitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patZuzahlungsBefreit in Tabelle viwPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwPatienten.patZuzahlungsBefreitColumn) = value
            End Set
        End Property
        
        Public Function IsperName1Null() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.perName1Column)
        End Function
        
        Public Sub SetperName1Null()
            Me(Me.tableviwPatienten.perName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperName2Null() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.perName2Column)
        End Function
        
        Public Sub SetperName2Null()
            Me(Me.tableviwPatienten.perName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstitnameNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.titnameColumn)
        End Function
        
        Public Sub SettitnameNull()
            Me(Me.tableviwPatienten.titnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvNameNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.gkvNameColumn)
        End Function
        
        Public Sub SetgkvNameNull()
            Me(Me.tableviwPatienten.gkvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatVersichertennummerNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.patVersichertennummerColumn)
        End Function
        
        Public Sub SetpatVersichertennummerNull()
            Me(Me.tableviwPatienten.patVersichertennummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatBemDeckblattNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.patBemDeckblattColumn)
        End Function
        
        Public Sub SetpatBemDeckblattNull()
            Me(Me.tableviwPatienten.patBemDeckblattColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperortNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.perortColumn)
        End Function
        
        Public Sub SetperortNull()
            Me(Me.tableviwPatienten.perortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperstrNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.perstrColumn)
        End Function
        
        Public Sub SetperstrNull()
            Me(Me.tableviwPatienten.perstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsperplzNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.perplzColumn)
        End Function
        
        Public Sub SetperplzNull()
            Me(Me.tableviwPatienten.perplzColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspataktivNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.pataktivColumn)
        End Function
        
        Public Sub SetpataktivNull()
            Me(Me.tableviwPatienten.pataktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsgkvBetriebsNummerNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.gkvBetriebsNummerColumn)
        End Function
        
        Public Sub SetgkvBetriebsNummerNull()
            Me(Me.tableviwPatienten.gkvBetriebsNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatZuzahlungsBefreitNull() As Boolean
            Return Me.IsNull(Me.tableviwPatienten.patZuzahlungsBefreitColumn)
        End Function
        
        Public Sub SetpatZuzahlungsBefreitNull()
            Me(Me.tableviwPatienten.patZuzahlungsBefreitColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class tblStatistikRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblStatistik = CType(Me.Table,tblStatistikDataTable)
        End Sub
        
        Public Property staid() As Integer
            Get
                Return CType(Me(Me.tabletblStatistik.staidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblStatistik.staidColumn) = value
            End Set
        End Property
        
        Public Property staJahr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStatistik.staJahrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte staJahr in Tabelle tblStatistik ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStatistik.staJahrColumn) = value
            End Set
        End Property
        
        Public Property staArztStellen() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staArztStellenColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staArztStellenColumn) = value
            End Set
        End Property
        
        Public Property staPCPStellen() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staPCPStellenColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staPCPStellenColumn) = value
            End Set
        End Property
        
        Public Property staSozialStellen() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staSozialStellenColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staSozialStellenColumn) = value
            End Set
        End Property
        
        Public Property staWeitereBerufeStellen() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staWeitereBerufeStellenColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staWeitereBerufeStellenColumn) = value
            End Set
        End Property
        
        Public Property staFortbildungsStunden() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staFortbildungsStundenColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staFortbildungsStundenColumn) = value
            End Set
        End Property
        
        Public Property staSupervisionen() As Integer
            Get
                Return CType(Me(Me.tabletblStatistik.staSupervisionenColumn),Integer)
            End Get
            Set
                Me(Me.tabletblStatistik.staSupervisionenColumn) = value
            End Set
        End Property
        
        Public Property staWeitereLeistungen() As Integer
            Get
                Return CType(Me(Me.tabletblStatistik.staWeitereLeistungenColumn),Integer)
            End Get
            Set
                Me(Me.tabletblStatistik.staWeitereLeistungenColumn) = value
            End Set
        End Property
        
        Public Property staFortbildungsStundenDurchTeammitglieder() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staFortbildungsStundenDurchTeammitgliederColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staFortbildungsStundenDurchTeammitgliederColumn) = value
            End Set
        End Property
        
        Public Property staErinnerungsfeierStunden() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staErinnerungsfeierStundenColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staErinnerungsfeierStundenColumn) = value
            End Set
        End Property
        
        Public Property staAnzahlZahlungsVerzoegerung() As Integer
            Get
                Return CType(Me(Me.tabletblStatistik.staAnzahlZahlungsVerzoegerungColumn),Integer)
            End Get
            Set
                Me(Me.tabletblStatistik.staAnzahlZahlungsVerzoegerungColumn) = value
            End Set
        End Property
        
        Public Property staVerwaltungsstellen() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staVerwaltungsstellenColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staVerwaltungsstellenColumn) = value
            End Set
        End Property
        
        Public Property staWeitereStundenBesuche() As Decimal
            Get
                Return CType(Me(Me.tabletblStatistik.staWeitereStundenBesucheColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblStatistik.staWeitereStundenBesucheColumn) = value
            End Set
        End Property
        
        Public Function IsstaJahrNull() As Boolean
            Return Me.IsNull(Me.tabletblStatistik.staJahrColumn)
        End Function
        
    End Class
    
    Partial Public Class tblDauermedikationVerlaufRow
        
        Public Property mdvTagesDosis() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblDauermedikationVerlauf.mdvTagesDosisColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mdvTagesDosis in Tabelle tblDauermedikationVerlauf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDauermedikationVerlauf.mdvTagesDosisColumn) = value
            End Set
        End Property
        
        Public Function IsmdvTagesDosisNull() As Boolean
            Return Me.IsNull(Me.tabletblDauermedikationVerlauf.mdvTagesDosisColumn)
        End Function
        
        Public Sub SetmdvTagesDosisNull()
            Me(Me.tabletblDauermedikationVerlauf.mdvTagesDosisColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class viwLeistungslisteDetailRow
        
        Public Property PatientVorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.PatientVornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientVorname in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.PatientVornameColumn) = value
            End Set
        End Property
        
        Public Property PatientStrasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.PatientStrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientStrasse in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.PatientStrasseColumn) = value
            End Set
        End Property
        
        Public Property PatientPLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.PatientPLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientPLZ in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.PatientPLZColumn) = value
            End Set
        End Property
        
        Public Property PatientOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.PatientOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientOrt in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.PatientOrtColumn) = value
            End Set
        End Property
        
        Public Property vlfDatumVon() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfDatumVonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfDatumVon in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfDatumVonColumn) = value
            End Set
        End Property
        
        Public Property vlfDatumBis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfDatumBisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfDatumBis in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfDatumBisColumn) = value
            End Set
        End Property
        
        Public Property vlfZeitPatient() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfZeitPatientColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfZeitPatient in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfZeitPatientColumn) = value
            End Set
        End Property
        
        Public Property vlfZeitAngehoerige() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfZeitAngehoerigeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfZeitAngehoerige in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfZeitAngehoerigeColumn) = value
            End Set
        End Property
        
        Public Property vlfZeitSystemisch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfZeitSystemischColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfZeitSystemisch in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfZeitSystemischColumn) = value
            End Set
        End Property
        
        Public Property vlfBeschreibung() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfBeschreibungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfBeschreibung in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfBeschreibungColumn) = value
            End Set
        End Property
        
        Public Property vlfFahrtZeit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfFahrtZeitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfFahrtZeit in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfFahrtZeitColumn) = value
            End Set
        End Property
        
        Public Property vlfKilometer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfKilometerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfKilometer in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfKilometerColumn) = value
            End Set
        End Property
        
        Public Property vlfHausbesuch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfHausbesuchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfHausbesuch in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfHausbesuchColumn) = value
            End Set
        End Property
        
        Public Property PatientTitel() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.PatientTitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PatientTitel in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.PatientTitelColumn) = value
            End Set
        End Property
        
        Public Property MitarbeiterTitel() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.MitarbeiterTitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MitarbeiterTitel in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.MitarbeiterTitelColumn) = value
            End Set
        End Property
        
        Public Property MitarbeiterZuname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.MitarbeiterZunameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MitarbeiterZuname in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.MitarbeiterZunameColumn) = value
            End Set
        End Property
        
        Public Property MitarbeiterVorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.MitarbeiterVornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MitarbeiterVorname in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.MitarbeiterVornameColumn) = value
            End Set
        End Property
        
        Public Property lsttext() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.lsttextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lsttext in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.lsttextColumn) = value
            End Set
        End Property
        
        Public Property vlfIstRufBereitschaft() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwLeistungslisteDetail.vlfIstRufBereitschaftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte vlfIstRufBereitschaft in Tabelle viwLeistungslisteDetail ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwLeistungslisteDetail.vlfIstRufBereitschaftColumn) = value
            End Set
        End Property
        
        Public Function IspatErstkontaktNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.patErstkontaktColumn)
        End Function
        
        Public Sub SetpatErstkontaktNull()
            Me(Me.tableviwLeistungslisteDetail.patErstkontaktColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspataktivNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.pataktivColumn)
        End Function
        
        Public Sub SetpataktivNull()
            Me(Me.tableviwLeistungslisteDetail.pataktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspatVersichertennummerNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.patVersichertennummerColumn)
        End Function
        
        Public Sub SetpatVersichertennummerNull()
            Me(Me.tableviwLeistungslisteDetail.patVersichertennummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKVNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.KVColumn)
        End Function
        
        Public Sub SetKVNull()
            Me(Me.tableviwLeistungslisteDetail.KVColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientZunameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.PatientZunameColumn)
        End Function
        
        Public Sub SetPatientZunameNull()
            Me(Me.tableviwLeistungslisteDetail.PatientZunameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientVornameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.PatientVornameColumn)
        End Function
        
        Public Sub SetPatientVornameNull()
            Me(Me.tableviwLeistungslisteDetail.PatientVornameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientStrasseNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.PatientStrasseColumn)
        End Function
        
        Public Sub SetPatientStrasseNull()
            Me(Me.tableviwLeistungslisteDetail.PatientStrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientPLZNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.PatientPLZColumn)
        End Function
        
        Public Sub SetPatientPLZNull()
            Me(Me.tableviwLeistungslisteDetail.PatientPLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientOrtNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.PatientOrtColumn)
        End Function
        
        Public Sub SetPatientOrtNull()
            Me(Me.tableviwLeistungslisteDetail.PatientOrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfDatumVonNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfDatumVonColumn)
        End Function
        
        Public Sub SetvlfDatumVonNull()
            Me(Me.tableviwLeistungslisteDetail.vlfDatumVonColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfDatumBisNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfDatumBisColumn)
        End Function
        
        Public Sub SetvlfDatumBisNull()
            Me(Me.tableviwLeistungslisteDetail.vlfDatumBisColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfZeitPatientNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfZeitPatientColumn)
        End Function
        
        Public Sub SetvlfZeitPatientNull()
            Me(Me.tableviwLeistungslisteDetail.vlfZeitPatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfZeitAngehoerigeNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfZeitAngehoerigeColumn)
        End Function
        
        Public Sub SetvlfZeitAngehoerigeNull()
            Me(Me.tableviwLeistungslisteDetail.vlfZeitAngehoerigeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfZeitSystemischNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfZeitSystemischColumn)
        End Function
        
        Public Sub SetvlfZeitSystemischNull()
            Me(Me.tableviwLeistungslisteDetail.vlfZeitSystemischColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfBeschreibungNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfBeschreibungColumn)
        End Function
        
        Public Sub SetvlfBeschreibungNull()
            Me(Me.tableviwLeistungslisteDetail.vlfBeschreibungColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfFahrtZeitNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfFahrtZeitColumn)
        End Function
        
        Public Sub SetvlfFahrtZeitNull()
            Me(Me.tableviwLeistungslisteDetail.vlfFahrtZeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfKilometerNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfKilometerColumn)
        End Function
        
        Public Sub SetvlfKilometerNull()
            Me(Me.tableviwLeistungslisteDetail.vlfKilometerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfHausbesuchNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.vlfHausbesuchColumn)
        End Function
        
        Public Sub SetvlfHausbesuchNull()
            Me(Me.tableviwLeistungslisteDetail.vlfHausbesuchColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientTitelNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.PatientTitelColumn)
        End Function
        
        Public Sub SetPatientTitelNull()
            Me(Me.tableviwLeistungslisteDetail.PatientTitelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMitarbeiterTitelNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetail.MitarbeiterTitelColumn)
        End Function
        
    End Class
    
    Partial Public Class viwLeistungslisteDetailRufbereitschaftRow
        
        Public Function IsKVNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.KVColumn)
        End Function
        
        Public Sub SetKVNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.KVColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientZunameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientZunameColumn)
        End Function
        
        Public Sub SetPatientZunameNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientZunameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientVornameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientVornameColumn)
        End Function
        
        Public Sub SetPatientVornameNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientVornameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientStrasseNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientStrasseColumn)
        End Function
        
        Public Sub SetPatientStrasseNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientStrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientPLZNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientPLZColumn)
        End Function
        
        Public Sub SetPatientPLZNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientPLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientOrtNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientOrtColumn)
        End Function
        
        Public Sub SetPatientOrtNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientOrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfDatumVonNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumVonColumn)
        End Function
        
        Public Sub SetvlfDatumVonNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumVonColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfDatumBisNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumBisColumn)
        End Function
        
        Public Sub SetvlfDatumBisNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfDatumBisColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfZeitPatientNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitPatientColumn)
        End Function
        
        Public Sub SetvlfZeitPatientNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitPatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfZeitAngehoerigeNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitAngehoerigeColumn)
        End Function
        
        Public Sub SetvlfZeitAngehoerigeNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitAngehoerigeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfZeitSystemischNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitSystemischColumn)
        End Function
        
        Public Sub SetvlfZeitSystemischNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfZeitSystemischColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfBeschreibungNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfBeschreibungColumn)
        End Function
        
        Public Sub SetvlfBeschreibungNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfBeschreibungColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfFahrtZeitNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfFahrtZeitColumn)
        End Function
        
        Public Sub SetvlfFahrtZeitNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfFahrtZeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfKilometerNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfKilometerColumn)
        End Function
        
        Public Sub SetvlfKilometerNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfKilometerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfHausbesuchNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfHausbesuchColumn)
        End Function
        
        Public Sub SetvlfHausbesuchNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfHausbesuchColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPatientTitelNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientTitelColumn)
        End Function
        
        Public Sub SetPatientTitelNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.PatientTitelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMitarbeiterTitelNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterTitelColumn)
        End Function
        
        Public Sub SetMitarbeiterTitelNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterTitelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMitarbeiterZunameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterZunameColumn)
        End Function
        
        Public Sub SetMitarbeiterZunameNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterZunameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMitarbeiterVornameNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterVornameColumn)
        End Function
        
        Public Sub SetMitarbeiterVornameNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.MitarbeiterVornameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IslsttextNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.lsttextColumn)
        End Function
        
        Public Sub SetlsttextNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.lsttextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsvlfIstRufBereitschaftNull() As Boolean
            Return Me.IsNull(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfIstRufBereitschaftColumn)
        End Function
        
        Public Sub SetvlfIstRufBereitschaftNull()
            Me(Me.tableviwLeistungslisteDetailRufbereitschaft.vlfIstRufBereitschaftColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblReligionenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblReligionen As tblReligionenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblReligionen = CType(Me.Table,tblReligionenDataTable)
        End Sub
        
        Public Property relid() As Integer
            Get
                Return CType(Me(Me.tabletblReligionen.relidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblReligionen.relidColumn) = value
            End Set
        End Property
        
        Public Property relBezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblReligionen.relBezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte relBezeichnung in Tabelle tblReligionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReligionen.relBezeichnungColumn) = value
            End Set
        End Property
        
        Public Property relActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblReligionen.relActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte relActive in Tabelle tblReligionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReligionen.relActiveColumn) = value
            End Set
        End Property
        
        Public Function IsrelBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tabletblReligionen.relBezeichnungColumn)
        End Function
        
        Public Sub SetrelBezeichnungNull()
            Me(Me.tabletblReligionen.relBezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsrelActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblReligionen.relActiveColumn)
        End Function
        
        Public Sub SetrelActiveNull()
            Me(Me.tabletblReligionen.relActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbllaenderRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbllaender As tbllaenderDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbllaender = CType(Me.Table,tbllaenderDataTable)
        End Sub
        
        Public Property lndid() As Integer
            Get
                Return CType(Me(Me.tabletbllaender.lndidColumn),Integer)
            End Get
            Set
                Me(Me.tabletbllaender.lndidColumn) = value
            End Set
        End Property
        
        Public Property lndname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllaender.lndnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lndname in Tabelle tbllaender ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllaender.lndnameColumn) = value
            End Set
        End Property
        
        Public Property lndaktiv() As Boolean
            Get
                Return CType(Me(Me.tabletbllaender.lndaktivColumn),Boolean)
            End Get
            Set
                Me(Me.tabletbllaender.lndaktivColumn) = value
            End Set
        End Property
        
        Public Function IslndnameNull() As Boolean
            Return Me.IsNull(Me.tabletbllaender.lndnameColumn)
        End Function
        
        Public Sub SetlndnameNull()
            Me(Me.tabletbllaender.lndnameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viwFallstatistikVerordnungenRow
        Inherits Global.System.Data.DataRow
        
        Private tableviwFallstatistikVerordnungen As viwFallstatistikVerordnungenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviwFallstatistikVerordnungen = CType(Me.Table,viwFallstatistikVerordnungenDataTable)
        End Sub
        
        Public Property Massnahme() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFallstatistikVerordnungen.MassnahmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Massnahme in Tabelle viwFallstatistikVerordnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.MassnahmeColumn) = value
            End Set
        End Property
        
        Public Property Preis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviwFallstatistikVerordnungen.PreisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Preis in Tabelle viwFallstatistikVerordnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.PreisColumn) = value
            End Set
        End Property
        
        Public Property Datum_Beginn() As Date
            Get
                Return CType(Me(Me.tableviwFallstatistikVerordnungen.Datum_BeginnColumn),Date)
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.Datum_BeginnColumn) = value
            End Set
        End Property
        
        Public Property Datum_Ende() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviwFallstatistikVerordnungen.Datum_EndeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum_Ende in Tabelle viwFallstatistikVerordnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.Datum_EndeColumn) = value
            End Set
        End Property
        
        Public Property voi_vozid() As Integer
            Get
                Return CType(Me(Me.tableviwFallstatistikVerordnungen.voi_vozidColumn),Integer)
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.voi_vozidColumn) = value
            End Set
        End Property
        
        Public Property Erstversorgung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviwFallstatistikVerordnungen.ErstversorgungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstversorgung in Tabelle viwFallstatistikVerordnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.ErstversorgungColumn) = value
            End Set
        End Property
        
        Public Property Genehmigungsstatus() As String
            Get
                Return CType(Me(Me.tableviwFallstatistikVerordnungen.GenehmigungsstatusColumn),String)
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.GenehmigungsstatusColumn) = value
            End Set
        End Property
        
        Public Property Verordnet_durch() As String
            Get
                Try 
                    Return CType(Me(Me.tableviwFallstatistikVerordnungen.Verordnet_durchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Verordnet_durch in Tabelle viwFallstatistikVerordnungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviwFallstatistikVerordnungen.Verordnet_durchColumn) = value
            End Set
        End Property
        
        Public Function IsMassnahmeNull() As Boolean
            Return Me.IsNull(Me.tableviwFallstatistikVerordnungen.MassnahmeColumn)
        End Function
        
        Public Sub SetMassnahmeNull()
            Me(Me.tableviwFallstatistikVerordnungen.MassnahmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPreisNull() As Boolean
            Return Me.IsNull(Me.tableviwFallstatistikVerordnungen.PreisColumn)
        End Function
        
        Public Sub SetPreisNull()
            Me(Me.tableviwFallstatistikVerordnungen.PreisColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDatum_EndeNull() As Boolean
            Return Me.IsNull(Me.tableviwFallstatistikVerordnungen.Datum_EndeColumn)
        End Function
        
        Public Sub SetDatum_EndeNull()
            Me(Me.tableviwFallstatistikVerordnungen.Datum_EndeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsErstversorgungNull() As Boolean
            Return Me.IsNull(Me.tableviwFallstatistikVerordnungen.ErstversorgungColumn)
        End Function
        
        Public Sub SetErstversorgungNull()
            Me(Me.tableviwFallstatistikVerordnungen.ErstversorgungColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVerordnet_durchNull() As Boolean
            Return Me.IsNull(Me.tableviwFallstatistikVerordnungen.Verordnet_durchColumn)
        End Function
        
        Public Sub SetVerordnet_durchNull()
            Me(Me.tableviwFallstatistikVerordnungen.Verordnet_durchColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblZugangsartenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblZugangsarten As tblZugangsartenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblZugangsarten = CType(Me.Table,tblZugangsartenDataTable)
        End Sub
        
        Public Property zuaID() As Integer
            Get
                Return CType(Me(Me.tabletblZugangsarten.zuaIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblZugangsarten.zuaIDColumn) = value
            End Set
        End Property
        
        Public Property zuaBezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblZugangsarten.zuaBezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte zuaBezeichnung in Tabelle tblZugangsarten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblZugangsarten.zuaBezeichnungColumn) = value
            End Set
        End Property
        
        Public Function IszuaBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tabletblZugangsarten.zuaBezeichnungColumn)
        End Function
        
        Public Sub SetzuaBezeichnungNull()
            Me(Me.tabletblZugangsarten.zuaBezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblleistungenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblleistungen As tblleistungenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblleistungen = CType(Me.Table,tblleistungenDataTable)
        End Sub
        
        Public Property lstid() As Integer
            Get
                Return CType(Me(Me.tabletblleistungen.lstidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblleistungen.lstidColumn) = value
            End Set
        End Property
        
        Public Property lsttext() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblleistungen.lsttextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lsttext in Tabelle tblleistungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblleistungen.lsttextColumn) = value
            End Set
        End Property
        
        Public Property lstZiffer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblleistungen.lstZifferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lstZiffer in Tabelle tblleistungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblleistungen.lstZifferColumn) = value
            End Set
        End Property
        
        Public Property lst_berID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblleistungen.lst_berIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lst_berID in Tabelle tblleistungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblleistungen.lst_berIDColumn) = value
            End Set
        End Property
        
        Public Property lstDruckSumme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblleistungen.lstDruckSummeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lstDruckSumme in Tabelle tblleistungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblleistungen.lstDruckSummeColumn) = value
            End Set
        End Property
        
        Public Property lstDruckAnzahl() As Boolean
            Get
                Return CType(Me(Me.tabletblleistungen.lstDruckAnzahlColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblleistungen.lstDruckAnzahlColumn) = value
            End Set
        End Property
        
        Public Property lstDruckReihenfolge() As Integer
            Get
                Return CType(Me(Me.tabletblleistungen.lstDruckReihenfolgeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblleistungen.lstDruckReihenfolgeColumn) = value
            End Set
        End Property
        
        Public Property lstActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblleistungen.lstActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lstActive in Tabelle tblleistungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblleistungen.lstActiveColumn) = value
            End Set
        End Property
        
        Public Property tblArbeitsbereicheRow() As tblArbeitsbereicheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblArbeitsbereiche_tblleistungen")),tblArbeitsbereicheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblArbeitsbereiche_tblleistungen"))
            End Set
        End Property
        
        Public Function IslsttextNull() As Boolean
            Return Me.IsNull(Me.tabletblleistungen.lsttextColumn)
        End Function
        
        Public Sub SetlsttextNull()
            Me(Me.tabletblleistungen.lsttextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IslstZifferNull() As Boolean
            Return Me.IsNull(Me.tabletblleistungen.lstZifferColumn)
        End Function
        
        Public Sub SetlstZifferNull()
            Me(Me.tabletblleistungen.lstZifferColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Islst_berIDNull() As Boolean
            Return Me.IsNull(Me.tabletblleistungen.lst_berIDColumn)
        End Function
        
        Public Sub Setlst_berIDNull()
            Me(Me.tabletblleistungen.lst_berIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IslstDruckSummeNull() As Boolean
            Return Me.IsNull(Me.tabletblleistungen.lstDruckSummeColumn)
        End Function
        
        Public Sub SetlstDruckSummeNull()
            Me(Me.tabletblleistungen.lstDruckSummeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IslstActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblleistungen.lstActiveColumn)
        End Function
        
        Public Sub SetlstActiveNull()
            Me(Me.tabletblleistungen.lstActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblEinheitenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEinheiten As tblEinheitenDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEinheiten = CType(Me.Table,tblEinheitenDataTable)
        End Sub
        
        Public Property eihID() As Integer
            Get
                Return CType(Me(Me.tabletblEinheiten.eihIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblEinheiten.eihIDColumn) = value
            End Set
        End Property
        
        Public Property eihBezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEinheiten.eihBezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte eihBezeichnung in Tabelle tblEinheiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEinheiten.eihBezeichnungColumn) = value
            End Set
        End Property
        
        Public Property eihFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblEinheiten.eihFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte eihFaktor in Tabelle tblEinheiten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEinheiten.eihFaktorColumn) = value
            End Set
        End Property
        
        Public Function IseihBezeichnungNull() As Boolean
            Return Me.IsNull(Me.tabletblEinheiten.eihBezeichnungColumn)
        End Function
        
        Public Sub SeteihBezeichnungNull()
            Me(Me.tabletblEinheiten.eihBezeichnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IseihFaktorNull() As Boolean
            Return Me.IsNull(Me.tabletblEinheiten.eihFaktorColumn)
        End Function
        
        Public Sub SeteihFaktorNull()
            Me(Me.tabletblEinheiten.eihFaktorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function GettblRoteListeLightRows() As tblRoteListeLightRow()
            If (Me.Table.ChildRelations("tblEinheiten_tblRoteListeLight") Is Nothing) Then
                Return New tblRoteListeLightRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblEinheiten_tblRoteListeLight")),tblRoteListeLightRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblRoteListeLightRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblRoteListeLight As tblRoteListeLightDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRoteListeLight = CType(Me.Table,tblRoteListeLightDataTable)
        End Sub
        
        Public Property rllid() As Integer
            Get
                Return CType(Me(Me.tabletblRoteListeLight.rllidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rllidColumn) = value
            End Set
        End Property
        
        Public Property rllWirkstoffe() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rllWirkstoffeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rllWirkstoffe in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rllWirkstoffeColumn) = value
            End Set
        End Property
        
        Public Property rllStandardMedikament() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rllStandardMedikamentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rllStandardMedikament in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rllStandardMedikamentColumn) = value
            End Set
        End Property
        
        Public Property rllDarreichungsform() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rllDarreichungsformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rllDarreichungsform in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rllDarreichungsformColumn) = value
            End Set
        End Property
        
        Public Property rll_indid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rll_indidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rll_indid in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rll_indidColumn) = value
            End Set
        End Property
        
        Public Property rll_appid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rll_appidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rll_appid in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rll_appidColumn) = value
            End Set
        End Property
        
        Public Property rllWirkstoffMenge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rllWirkstoffMengeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rllWirkstoffMenge in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rllWirkstoffMengeColumn) = value
            End Set
        End Property
        
        Public Property rll_mgrID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rll_mgrIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rll_mgrID in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rll_mgrIDColumn) = value
            End Set
        End Property
        
        Public Property rll_eihID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRoteListeLight.rll_eihIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rll_eihID in Tabelle tblRoteListeLight ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRoteListeLight.rll_eihIDColumn) = value
            End Set
        End Property
        
        Public Property tblEinheitenRow() As tblEinheitenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblEinheiten_tblRoteListeLight")),tblEinheitenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblEinheiten_tblRoteListeLight"))
            End Set
        End Property
        
        Public Property tblIndikationenRow() As tblIndikationenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblIndikationen_tblRoteListeLight")),tblIndikationenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblIndikationen_tblRoteListeLight"))
            End Set
        End Property
        
        Public Property tblApplikationenRow() As tblApplikationenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblApplikationen_tblRoteListeLight")),tblApplikationenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblApplikationen_tblRoteListeLight"))
            End Set
        End Property
        
        Public Function IsrllWirkstoffeNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rllWirkstoffeColumn)
        End Function
        
        Public Sub SetrllWirkstoffeNull()
            Me(Me.tabletblRoteListeLight.rllWirkstoffeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsrllStandardMedikamentNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rllStandardMedikamentColumn)
        End Function
        
        Public Sub SetrllStandardMedikamentNull()
            Me(Me.tabletblRoteListeLight.rllStandardMedikamentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsrllDarreichungsformNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rllDarreichungsformColumn)
        End Function
        
        Public Sub SetrllDarreichungsformNull()
            Me(Me.tabletblRoteListeLight.rllDarreichungsformColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrll_indidNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rll_indidColumn)
        End Function
        
        Public Sub Setrll_indidNull()
            Me(Me.tabletblRoteListeLight.rll_indidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrll_appidNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rll_appidColumn)
        End Function
        
        Public Sub Setrll_appidNull()
            Me(Me.tabletblRoteListeLight.rll_appidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsrllWirkstoffMengeNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rllWirkstoffMengeColumn)
        End Function
        
        Public Sub SetrllWirkstoffMengeNull()
            Me(Me.tabletblRoteListeLight.rllWirkstoffMengeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrll_mgrIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rll_mgrIDColumn)
        End Function
        
        Public Sub Setrll_mgrIDNull()
            Me(Me.tabletblRoteListeLight.rll_mgrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrll_eihIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRoteListeLight.rll_eihIDColumn)
        End Function
        
        Public Sub Setrll_eihIDNull()
            Me(Me.tabletblRoteListeLight.rll_eihIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblErnährungsZugängeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblErnährungsZugänge As tblErnährungsZugängeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblErnährungsZugänge = CType(Me.Table,tblErnährungsZugängeDataTable)
        End Sub
        
        Public Property erzId() As Integer
            Get
                Return CType(Me(Me.tabletblErnährungsZugänge.erzIdColumn),Integer)
            End Get
            Set
                Me(Me.tabletblErnährungsZugänge.erzIdColumn) = value
            End Set
        End Property
        
        Public Property erzName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblErnährungsZugänge.erzNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erzName in Tabelle tblErnährungsZugänge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblErnährungsZugänge.erzNameColumn) = value
            End Set
        End Property
        
        Public Function IserzNameNull() As Boolean
            Return Me.IsNull(Me.tabletblErnährungsZugänge.erzNameColumn)
        End Function
        
        Public Sub SeterzNameNull()
            Me(Me.tabletblErnährungsZugänge.erzNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblBeatmungsgeräteRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBeatmungsgeräte As tblBeatmungsgeräteDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBeatmungsgeräte = CType(Me.Table,tblBeatmungsgeräteDataTable)
        End Sub
        
        Public Property begId() As Integer
            Get
                Return CType(Me(Me.tabletblBeatmungsgeräte.begIdColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBeatmungsgeräte.begIdColumn) = value
            End Set
        End Property
        
        Public Property begName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBeatmungsgeräte.begNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte begName in Tabelle tblBeatmungsgeräte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBeatmungsgeräte.begNameColumn) = value
            End Set
        End Property
        
        Public Property begKommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBeatmungsgeräte.begKommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte begKommentar in Tabelle tblBeatmungsgeräte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBeatmungsgeräte.begKommentarColumn) = value
            End Set
        End Property
        
        Public Function IsbegNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBeatmungsgeräte.begNameColumn)
        End Function
        
        Public Sub SetbegNameNull()
            Me(Me.tabletblBeatmungsgeräte.begNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsbegKommentarNull() As Boolean
            Return Me.IsNull(Me.tabletblBeatmungsgeräte.begKommentarColumn)
        End Function
        
        Public Sub SetbegKommentarNull()
            Me(Me.tabletblBeatmungsgeräte.begKommentarColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblParameterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblParameterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblParameterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblParameterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblWohnsituationenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblWohnsituationenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblWohnsituationenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblWohnsituationenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblKrankenkassenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblKrankenkassenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblKrankenkassenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblKrankenkassenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblKassenStatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblKassenStatusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblKassenStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblKassenStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblBetreuungsnetzRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblBetreuungsnetzRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblBetreuungsnetzRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblBetreuungsnetzRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblArbeitsbereicheRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblArbeitsbereicheRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblArbeitsbereicheRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblArbeitsbereicheRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblicddiagnosenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblicddiagnosenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblicddiagnosenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblicddiagnosenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblAngehoerigenBeziehungRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblAngehoerigenBeziehungRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblAngehoerigenBeziehungRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblAngehoerigenBeziehungRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblApplikationenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblApplikationenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblApplikationenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblApplikationenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblIndikationenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblIndikationenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblIndikationenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblIndikationenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblSterbeortRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSterbeortRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblSterbeortRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblSterbeortRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwLeistungsnachweisRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwLeistungsnachweisRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwLeistungsnachweisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwLeistungsnachweisRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class icd10_2010RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As icd10_2010Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As icd10_2010Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As icd10_2010Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwMedikamentenHistoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwMedikamentenHistoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwMedikamentenHistoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwMedikamentenHistoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblKrisenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblKrisenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblKrisenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblKrisenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwVerlaufPatientenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwVerlaufPatientenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwVerlaufPatientenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwVerlaufPatientenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwBedarfsmedikationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwBedarfsmedikationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwBedarfsmedikationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwBedarfsmedikationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwPumpenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwPumpenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwPumpenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwPumpenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwSymptomeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwSymptomeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwSymptomeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwSymptomeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblkommunikationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblkommunikationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblkommunikationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblkommunikationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwFachdienstListeDeckblattRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwFachdienstListeDeckblattRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwFachdienstListeDeckblattRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwFachdienstListeDeckblattRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwFachdienstListeOhneTelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwFachdienstListeOhneTelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwFachdienstListeOhneTelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwFachdienstListeOhneTelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwFachdienstListeHauptTelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwFachdienstListeHauptTelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwFachdienstListeHauptTelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwFachdienstListeHauptTelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwAngehoerigeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwAngehoerigeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwAngehoerigeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwAngehoerigeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwAngehoerigeOhneTelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwAngehoerigeOhneTelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwAngehoerigeOhneTelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwAngehoerigeOhneTelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwAngehoerigenListeHauptTelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwAngehoerigenListeHauptTelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwAngehoerigenListeHauptTelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwAngehoerigenListeHauptTelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwDiagnosenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwDiagnosenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwDiagnosenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwDiagnosenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwKrisenplanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwKrisenplanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwKrisenplanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwKrisenplanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwAktivePatientenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwAktivePatientenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwAktivePatientenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwAktivePatientenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwDauerMedikationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwDauerMedikationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwDauerMedikationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwDauerMedikationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwEinzelfallEvaluation_IRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwEinzelfallEvaluation_IRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwEinzelfallEvaluation_IRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwEinzelfallEvaluation_IRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwAnzahlVerordnungenNachMassnahmenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwAnzahlVerordnungenNachMassnahmenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwAnzahlVerordnungenNachMassnahmenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwAnzahlVerordnungenNachMassnahmenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwPatientenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwPatientenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwPatientenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwPatientenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblStatistikRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblStatistikRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblStatistikRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblStatistikRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblVerordnendeInstantenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblVerordnendeInstantenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblVerordnendeInstantenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblVerordnendeInstantenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblDauermedikationVerlaufRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDauermedikationVerlaufRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblDauermedikationVerlaufRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblDauermedikationVerlaufRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwLeistungslisteDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwLeistungslisteDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwLeistungslisteDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwLeistungslisteDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwLeistungslisteDetailRufbereitschaftRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwLeistungslisteDetailRufbereitschaftRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwLeistungslisteDetailRufbereitschaftRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwLeistungslisteDetailRufbereitschaftRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblReligionenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblReligionenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblReligionenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblReligionenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tbllaenderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbllaenderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tbllaenderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tbllaenderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class viwFallstatistikVerordnungenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwFallstatistikVerordnungenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwFallstatistikVerordnungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwFallstatistikVerordnungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblZugangsartenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblZugangsartenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblZugangsartenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblZugangsartenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblleistungenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblleistungenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblleistungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblleistungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblEinheitenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblEinheitenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblEinheitenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblEinheitenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblRoteListeLightRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblRoteListeLightRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblRoteListeLightRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblRoteListeLightRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblErnährungsZugängeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblErnährungsZugängeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblErnährungsZugängeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblErnährungsZugängeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblBeatmungsgeräteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblBeatmungsgeräteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblBeatmungsgeräteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblBeatmungsgeräteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
End Class
