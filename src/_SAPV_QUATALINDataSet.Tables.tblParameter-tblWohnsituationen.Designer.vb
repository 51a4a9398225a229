Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblParameterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblParameterRow)
        
        Private columnparid As Global.System.Data.DataColumn
        
        Private columnparBeschreibung As Global.System.Data.DataColumn
        
        Private columnparBereich As Global.System.Data.DataColumn
        
        Private columnparName As Global.System.Data.DataColumn
        
        Private columnparStringValue1 As Global.System.Data.DataColumn
        
        Private columnparStringValue2 As Global.System.Data.DataColumn
        
        Private columnparStringValue3 As Global.System.Data.DataColumn
        
        Private columnparStringValue4 As Global.System.Data.DataColumn
        
        Private columnparint1 As Global.System.Data.DataColumn
        
        Private columnparint2 As Global.System.Data.DataColumn
        
        Private columnparfloat1 As Global.System.Data.DataColumn
        
        Private columnparfloat2 As Global.System.Data.DataColumn
        
        Private columnparbool1 As Global.System.Data.DataColumn
        
        Private columnparbool2 As Global.System.Data.DataColumn
        
        Private columnparDefault As Global.System.Data.DataColumn
        
        Private columnparvisible As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnparid = New Global.System.Data.DataColumn("parid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparid)
            Me.columnparBeschreibung = New Global.System.Data.DataColumn("parBeschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparBeschreibung)
            Me.columnparBereich = New Global.System.Data.DataColumn("parBereich", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparBereich)
            Me.columnparName = New Global.System.Data.DataColumn("parName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparName)
            Me.columnparStringValue1 = New Global.System.Data.DataColumn("parStringValue1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue1)
            Me.columnparStringValue2 = New Global.System.Data.DataColumn("parStringValue2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue2)
            Me.columnparStringValue3 = New Global.System.Data.DataColumn("parStringValue3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue3)
            Me.columnparStringValue4 = New Global.System.Data.DataColumn("parStringValue4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparStringValue4)
            Me.columnparint1 = New Global.System.Data.DataColumn("parint1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparint1)
            Me.columnparint2 = New Global.System.Data.DataColumn("parint2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparint2)
            Me.columnparfloat1 = New Global.System.Data.DataColumn("parfloat1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparfloat1)
            Me.columnparfloat2 = New Global.System.Data.DataColumn("parfloat2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparfloat2)
            Me.columnparbool1 = New Global.System.Data.DataColumn("parbool1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparbool1)
            Me.columnparbool2 = New Global.System.Data.DataColumn("parbool2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparbool2)
            Me.columnparDefault = New Global.System.Data.DataColumn("parDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparDefault)
            Me.columnparvisible = New Global.System.Data.DataColumn("parvisible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparvisible)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnparid}, true))
            Me.columnparid.AutoIncrement = true
            Me.columnparid.AutoIncrementSeed = -1
            Me.columnparid.AutoIncrementStep = -1
            Me.columnparid.AllowDBNull = false
            Me.columnparid.ReadOnly = true
            Me.columnparid.Unique = true
            Me.columnparBeschreibung.MaxLength = 1000
            Me.columnparBereich.AllowDBNull = false
            Me.columnparBereich.MaxLength = 255
            Me.columnparName.AllowDBNull = false
            Me.columnparName.MaxLength = 255
            Me.columnparStringValue1.MaxLength = 1000
            Me.columnparStringValue2.MaxLength = 1000
            Me.columnparStringValue3.MaxLength = 1000
            Me.columnparStringValue4.MaxLength = 1000
            Me.columnparint1.AllowDBNull = false
            Me.columnparint1.DefaultValue = CType(0,Integer)
            Me.columnparint2.AllowDBNull = false
            Me.columnparint2.DefaultValue = CType(0,Integer)
            Me.columnparfloat1.AllowDBNull = false
            Me.columnparfloat1.DefaultValue = CType(0,Double)
            Me.columnparfloat2.AllowDBNull = false
            Me.columnparfloat2.DefaultValue = CType(0,Double)
            Me.columnparbool1.AllowDBNull = false
            Me.columnparbool1.DefaultValue = CType(false,Boolean)
            Me.columnparbool2.AllowDBNull = false
            Me.columnparbool2.DefaultValue = CType(false,Boolean)
            Me.columnparDefault.AllowDBNull = false
            Me.columnparDefault.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblParameterRow() As tblParameterRow
            Return CType(Me.NewRow,tblParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblParameterRowChangedEvent) Is Nothing) Then
                RaiseEvent tblParameterRowChanged(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblParameterRowChangingEvent) Is Nothing) Then
                RaiseEvent tblParameterRowChanging(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblParameterRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblParameterRowDeleted(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblParameterRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblParameterRowDeleting(Me, New tblParameterRowChangeEvent(CType(e.Row,tblParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblParameterRow(ByVal row As tblParameterRow)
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
            attribute2.FixedValue = "tblParameterDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblWohnsituationenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWohnsituationenRow)
        
        Private columnwosID As Global.System.Data.DataColumn
        
        Private columnwosBezeichnung As Global.System.Data.DataColumn
        
        Private columnwosaktiv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblWohnsituationen"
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
        Public ReadOnly Property wosIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwosID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wosBezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwosBezeichnung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wosaktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwosaktiv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWohnsituationenRow
            Get
                Return CType(Me.Rows(index),tblWohnsituationenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWohnsituationenRowChanging As tblWohnsituationenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWohnsituationenRowChanged As tblWohnsituationenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWohnsituationenRowDeleting As tblWohnsituationenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWohnsituationenRowDeleted As tblWohnsituationenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblWohnsituationenRow(ByVal row As tblWohnsituationenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblWohnsituationenRow(ByVal wosBezeichnung As String, ByVal wosaktiv As Boolean) As tblWohnsituationenRow
            Dim rowtblWohnsituationenRow As tblWohnsituationenRow = CType(Me.NewRow,tblWohnsituationenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, wosBezeichnung, wosaktiv}
            rowtblWohnsituationenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblWohnsituationenRow)
            Return rowtblWohnsituationenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBywosID(ByVal wosID As Integer) As tblWohnsituationenRow
            Return CType(Me.Rows.Find(New Object() {wosID}),tblWohnsituationenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblWohnsituationenDataTable = CType(MyBase.Clone,tblWohnsituationenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblWohnsituationenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnwosID = MyBase.Columns("wosID")
            Me.columnwosBezeichnung = MyBase.Columns("wosBezeichnung")
            Me.columnwosaktiv = MyBase.Columns("wosaktiv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnwosID = New Global.System.Data.DataColumn("wosID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwosID)
            Me.columnwosBezeichnung = New Global.System.Data.DataColumn("wosBezeichnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwosBezeichnung)
            Me.columnwosaktiv = New Global.System.Data.DataColumn("wosaktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwosaktiv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnwosID}, true))
            Me.columnwosID.AutoIncrement = true
            Me.columnwosID.AutoIncrementSeed = -1
            Me.columnwosID.AutoIncrementStep = -1
            Me.columnwosID.AllowDBNull = false
            Me.columnwosID.ReadOnly = true
            Me.columnwosID.Unique = true
            Me.columnwosBezeichnung.AllowDBNull = false
            Me.columnwosBezeichnung.MaxLength = 255
            Me.columnwosaktiv.DefaultValue = CType(true,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblWohnsituationenRow() As tblWohnsituationenRow
            Return CType(Me.NewRow,tblWohnsituationenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblWohnsituationenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWohnsituationenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblWohnsituationenRowChangedEvent) Is Nothing) Then
                RaiseEvent tblWohnsituationenRowChanged(Me, New tblWohnsituationenRowChangeEvent(CType(e.Row,tblWohnsituationenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblWohnsituationenRowChangingEvent) Is Nothing) Then
                RaiseEvent tblWohnsituationenRowChanging(Me, New tblWohnsituationenRowChangeEvent(CType(e.Row,tblWohnsituationenRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
