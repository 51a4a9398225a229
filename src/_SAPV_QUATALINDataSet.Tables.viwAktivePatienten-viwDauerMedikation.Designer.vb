Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwAktivePatientenDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwAktivePatientenRow)
        
        Private columnpatid As Global.System.Data.DataColumn
        
        Private columnpatNummer As Global.System.Data.DataColumn
        
        Private columnperName1 As Global.System.Data.DataColumn
        
        Private columnperName2 As Global.System.Data.DataColumn
        
        Private columnkstStatus As Global.System.Data.DataColumn
        
        Private columntitname As Global.System.Data.DataColumn
        
        Private columngkvName As Global.System.Data.DataColumn
        
        Private columnpatIstWeiblich As Global.System.Data.DataColumn
        
        Private columnpatGeburtstag As Global.System.Data.DataColumn
        
        Private columnpatVersichertennummer As Global.System.Data.DataColumn
        
        Private columnpatBemDeckblatt As Global.System.Data.DataColumn
        
        Private columnperort As Global.System.Data.DataColumn
        
        Private columnperstr As Global.System.Data.DataColumn
        
        Private columnperplz As Global.System.Data.DataColumn
        
        Private columnpataktiv As Global.System.Data.DataColumn
        
        Private columnPatientenname As Global.System.Data.DataColumn
        
        Private columngkvBetriebsNummer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perplzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperplz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pataktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpataktiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientennameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientenname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvBetriebsNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvBetriebsNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwAktivePatientenRow
            Get
                Return CType(Me.Rows(index),viwAktivePatientenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwAktivePatientenRowChanging As viwAktivePatientenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwAktivePatientenRowChanged As viwAktivePatientenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwAktivePatientenRowDeleting As viwAktivePatientenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwAktivePatientenRowDeleted As viwAktivePatientenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwAktivePatientenRow(ByVal row As viwAktivePatientenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwAktivePatientenRow( _
                    ByVal patid As Integer,  _
                    ByVal patNummer As String,  _
                    ByVal perName1 As String,  _
                    ByVal perName2 As String,  _
                    ByVal kstStatus As String,  _
                    ByVal titname As String,  _
                    ByVal gkvName As String,  _
                    ByVal patIstWeiblich As Boolean,  _
                    ByVal patGeburtstag As Date,  _
                    ByVal patVersichertennummer As String,  _
                    ByVal patBemDeckblatt As String,  _
                    ByVal perort As String,  _
                    ByVal perstr As String,  _
                    ByVal perplz As String,  _
                    ByVal pataktiv As Boolean,  _
                    ByVal Patientenname As String,  _
                    ByVal gkvBetriebsNummer As String) As viwAktivePatientenRow
            Dim rowviwAktivePatientenRow As viwAktivePatientenRow = CType(Me.NewRow,viwAktivePatientenRow)
            Dim columnValuesArray() As Object = New Object() {patid, patNummer, perName1, perName2, kstStatus, titname, gkvName, patIstWeiblich, patGeburtstag, patVersichertennummer, patBemDeckblatt, perort, perstr, perplz, pataktiv, Patientenname, gkvBetriebsNummer}
            rowviwAktivePatientenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwAktivePatientenRow)
            Return rowviwAktivePatientenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBypatid(ByVal patid As Integer) As viwAktivePatientenRow
            Return CType(Me.Rows.Find(New Object() {patid}),viwAktivePatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwAktivePatientenDataTable = CType(MyBase.Clone,viwAktivePatientenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwAktivePatientenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpatid = MyBase.Columns("patid")
            Me.columnpatNummer = MyBase.Columns("patNummer")
            Me.columnperName1 = MyBase.Columns("perName1")
            Me.columnperName2 = MyBase.Columns("perName2")
            Me.columnkstStatus = MyBase.Columns("kstStatus")
            Me.columntitname = MyBase.Columns("titname")
            Me.columngkvName = MyBase.Columns("gkvName")
            Me.columnpatIstWeiblich = MyBase.Columns("patIstWeiblich")
            Me.columnpatGeburtstag = MyBase.Columns("patGeburtstag")
            Me.columnpatVersichertennummer = MyBase.Columns("patVersichertennummer")
            Me.columnpatBemDeckblatt = MyBase.Columns("patBemDeckblatt")
            Me.columnperort = MyBase.Columns("perort")
            Me.columnperstr = MyBase.Columns("perstr")
            Me.columnperplz = MyBase.Columns("perplz")
            Me.columnpataktiv = MyBase.Columns("pataktiv")
            Me.columnPatientenname = MyBase.Columns("Patientenname")
            Me.columngkvBetriebsNummer = MyBase.Columns("gkvBetriebsNummer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpatid = New Global.System.Data.DataColumn("patid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatid)
            Me.columnpatNummer = New Global.System.Data.DataColumn("patNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatNummer)
            Me.columnperName1 = New Global.System.Data.DataColumn("perName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName1)
            Me.columnperName2 = New Global.System.Data.DataColumn("perName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName2)
            Me.columnkstStatus = New Global.System.Data.DataColumn("kstStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkstStatus)
            Me.columntitname = New Global.System.Data.DataColumn("titname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitname)
            Me.columngkvName = New Global.System.Data.DataColumn("gkvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvName)
            Me.columnpatIstWeiblich = New Global.System.Data.DataColumn("patIstWeiblich", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatIstWeiblich)
            Me.columnpatGeburtstag = New Global.System.Data.DataColumn("patGeburtstag", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatGeburtstag)
            Me.columnpatVersichertennummer = New Global.System.Data.DataColumn("patVersichertennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatVersichertennummer)
            Me.columnpatBemDeckblatt = New Global.System.Data.DataColumn("patBemDeckblatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatBemDeckblatt)
            Me.columnperort = New Global.System.Data.DataColumn("perort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperort)
            Me.columnperstr = New Global.System.Data.DataColumn("perstr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperstr)
            Me.columnperplz = New Global.System.Data.DataColumn("perplz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperplz)
            Me.columnpataktiv = New Global.System.Data.DataColumn("pataktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpataktiv)
            Me.columnPatientenname = New Global.System.Data.DataColumn("Patientenname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientenname)
            Me.columngkvBetriebsNummer = New Global.System.Data.DataColumn("gkvBetriebsNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvBetriebsNummer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpatid}, true))
            Me.columnpatid.AllowDBNull = false
            Me.columnpatid.Unique = true
            Me.columnpatNummer.AllowDBNull = false
            Me.columnpatNummer.MaxLength = 50
            Me.columnperName1.MaxLength = 1000
            Me.columnperName2.MaxLength = 255
            Me.columnkstStatus.AllowDBNull = false
            Me.columnkstStatus.MaxLength = 50
            Me.columntitname.MaxLength = 100
            Me.columngkvName.MaxLength = 255
            Me.columnpatIstWeiblich.AllowDBNull = false
            Me.columnpatGeburtstag.AllowDBNull = false
            Me.columnpatVersichertennummer.MaxLength = 255
            Me.columnpatBemDeckblatt.MaxLength = 8000
            Me.columnperort.MaxLength = 255
            Me.columnperstr.MaxLength = 255
            Me.columnperplz.MaxLength = 20
            Me.columnPatientenname.ReadOnly = true
            Me.columnPatientenname.MaxLength = 1257
            Me.columngkvBetriebsNummer.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewviwAktivePatientenRow() As viwAktivePatientenRow
            Return CType(Me.NewRow,viwAktivePatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwAktivePatientenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwAktivePatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwAktivePatientenRowChangedEvent) Is Nothing) Then
                RaiseEvent viwAktivePatientenRowChanged(Me, New viwAktivePatientenRowChangeEvent(CType(e.Row,viwAktivePatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwAktivePatientenRowChangingEvent) Is Nothing) Then
                RaiseEvent viwAktivePatientenRowChanging(Me, New viwAktivePatientenRowChangeEvent(CType(e.Row,viwAktivePatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwAktivePatientenRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwAktivePatientenRowDeleted(Me, New viwAktivePatientenRowChangeEvent(CType(e.Row,viwAktivePatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viwAktivePatientenRowDeletingEvent) Is Nothing) Then
                RaiseEvent viwAktivePatientenRowDeleting(Me, New viwAktivePatientenRowChangeEvent(CType(e.Row,viwAktivePatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveviwAktivePatientenRow(ByVal row As viwAktivePatientenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "viwAktivePatientenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub viwAktivePatientenDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.patNummerColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viwDauerMedikationDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwDauerMedikationRow)
        
        Private columnmddid As Global.System.Data.DataColumn
        
        Private columnmddName As Global.System.Data.DataColumn
        
        Private columnmddGeneric As Global.System.Data.DataColumn
        
        Private columnmzdDosisOld As Global.System.Data.DataColumn
        
        Private columnmzdDosis As Global.System.Data.DataColumn
        
        Private columnmdd_patid As Global.System.Data.DataColumn
        
        Private columnmdd_mgrid As Global.System.Data.DataColumn
        
        Private columnmddBemerkung As Global.System.Data.DataColumn
        
        Private columnmzdid As Global.System.Data.DataColumn
        
        Private columnmzpZeit As Global.System.Data.DataColumn
        
        Private columnperName1 As Global.System.Data.DataColumn
        
        Private columnperName2 As Global.System.Data.DataColumn
        
        Private columnappname As Global.System.Data.DataColumn
        
        Private columnindname As Global.System.Data.DataColumn
        
        Private columnmddHinweis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viwDauerMedikation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mddidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmddid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mddNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmddName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mddGenericColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmddGeneric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mzdDosisOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmzdDosisOld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mzdDosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmzdDosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mdd_patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdd_patid
            End Get
        End Property
        
    End Class
    
End Class
