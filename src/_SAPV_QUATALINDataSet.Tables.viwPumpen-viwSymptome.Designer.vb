Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwPumpenDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwPumpenRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwPumpenRowDeleted As viwPumpenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwPumpenRow(ByVal row As viwPumpenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwPumpenRow(ByVal patid As Integer, ByVal pmpName As String, ByVal pmpGeneric As String, ByVal pmpDosis24horg As String, ByVal pmpDosismlorg As String, ByVal pmpLaufrateorg As String, ByVal pmpBolusorg As String, ByVal pmpSperrzeitorg As String, ByVal pmpBemerkung As String, ByVal perName1 As String, ByVal perName2 As String) As viwPumpenRow
            Dim rowviwPumpenRow As viwPumpenRow = CType(Me.NewRow,viwPumpenRow)
            Dim columnValuesArray() As Object = New Object() {patid, pmpName, pmpGeneric, pmpDosis24horg, pmpDosismlorg, pmpLaufrateorg, pmpBolusorg, pmpSperrzeitorg, pmpBemerkung, perName1, perName2}
            rowviwPumpenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwPumpenRow)
            Return rowviwPumpenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwPumpenDataTable = CType(MyBase.Clone,viwPumpenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwPumpenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpatid = MyBase.Columns("patid")
            Me.columnpmpName = MyBase.Columns("pmpName")
            Me.columnpmpGeneric = MyBase.Columns("pmpGeneric")
            Me.columnpmpDosis24horg = MyBase.Columns("pmpDosis24horg")
            Me.columnpmpDosismlorg = MyBase.Columns("pmpDosismlorg")
            Me.columnpmpLaufrateorg = MyBase.Columns("pmpLaufrateorg")
            Me.columnpmpBolusorg = MyBase.Columns("pmpBolusorg")
            Me.columnpmpSperrzeitorg = MyBase.Columns("pmpSperrzeitorg")
            Me.columnpmpBemerkung = MyBase.Columns("pmpBemerkung")
            Me.columnperName1 = MyBase.Columns("perName1")
            Me.columnperName2 = MyBase.Columns("perName2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpatid = New Global.System.Data.DataColumn("patid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatid)
            Me.columnpmpName = New Global.System.Data.DataColumn("pmpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpName)
            Me.columnpmpGeneric = New Global.System.Data.DataColumn("pmpGeneric", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpGeneric)
            Me.columnpmpDosis24horg = New Global.System.Data.DataColumn("pmpDosis24horg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpDosis24horg)
            Me.columnpmpDosismlorg = New Global.System.Data.DataColumn("pmpDosismlorg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpDosismlorg)
            Me.columnpmpLaufrateorg = New Global.System.Data.DataColumn("pmpLaufrateorg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpLaufrateorg)
            Me.columnpmpBolusorg = New Global.System.Data.DataColumn("pmpBolusorg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpBolusorg)
            Me.columnpmpSperrzeitorg = New Global.System.Data.DataColumn("pmpSperrzeitorg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpSperrzeitorg)
            Me.columnpmpBemerkung = New Global.System.Data.DataColumn("pmpBemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmpBemerkung)
            Me.columnperName1 = New Global.System.Data.DataColumn("perName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName1)
            Me.columnperName2 = New Global.System.Data.DataColumn("perName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName2)
            Me.columnpatid.AllowDBNull = false
            Me.columnpmpName.MaxLength = 255
            Me.columnpmpGeneric.MaxLength = 255
            Me.columnpmpDosis24horg.MaxLength = 255
            Me.columnpmpDosismlorg.MaxLength = 255
            Me.columnpmpLaufrateorg.MaxLength = 255
            Me.columnpmpBolusorg.MaxLength = 255
            Me.columnpmpSperrzeitorg.MaxLength = 255
            Me.columnpmpBemerkung.MaxLength = 4000
            Me.columnperName1.MaxLength = 1000
            Me.columnperName2.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewviwPumpenRow() As viwPumpenRow
            Return CType(Me.NewRow,viwPumpenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwPumpenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwPumpenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwPumpenRowChangedEvent) Is Nothing) Then
                RaiseEvent viwPumpenRowChanged(Me, New viwPumpenRowChangeEvent(CType(e.Row,viwPumpenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwPumpenRowChangingEvent) Is Nothing) Then
                RaiseEvent viwPumpenRowChanging(Me, New viwPumpenRowChangeEvent(CType(e.Row,viwPumpenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwPumpenRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwPumpenRowDeleted(Me, New viwPumpenRowChangeEvent(CType(e.Row,viwPumpenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viwPumpenRowDeletingEvent) Is Nothing) Then
                RaiseEvent viwPumpenRowDeleting(Me, New viwPumpenRowChangeEvent(CType(e.Row,viwPumpenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveviwPumpenRow(ByVal row As viwPumpenRow)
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
            attribute2.FixedValue = "viwPumpenDataTable"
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
    Partial Public Class viwSymptomeDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwSymptomeRow)
        
        Private columnksgUlzerWundenTumore As Global.System.Data.DataColumn
        
        Private columnksgSchmerzSymptomatik As Global.System.Data.DataColumn
        
        Private columnksgRespiratKardialSymptomatik As Global.System.Data.DataColumn
        
        Private columnksgNeuroPsychoSymptomatik As Global.System.Data.DataColumn
        
        Private columnksgUroGenitalSymptomatik As Global.System.Data.DataColumn
        
        Private columnksgGastroSymptomatik As Global.System.Data.DataColumn
        
        Private columnksgSonstigeSymptomatik As Global.System.Data.DataColumn
        
        Private columnksgSonstiges As Global.System.Data.DataColumn
        
        Private columnksg_patid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viwSymptome"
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
        Public ReadOnly Property ksgUlzerWundenTumoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgUlzerWundenTumore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksgSchmerzSymptomatikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgSchmerzSymptomatik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksgRespiratKardialSymptomatikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgRespiratKardialSymptomatik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksgNeuroPsychoSymptomatikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgNeuroPsychoSymptomatik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksgUroGenitalSymptomatikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgUroGenitalSymptomatik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksgGastroSymptomatikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgGastroSymptomatik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksgSonstigeSymptomatikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgSonstigeSymptomatik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksgSonstigesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksgSonstiges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ksg_patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksg_patid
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwSymptomeRow
            Get
                Return CType(Me.Rows(index),viwSymptomeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwSymptomeRowChanging As viwSymptomeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwSymptomeRowChanged As viwSymptomeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwSymptomeRowDeleting As viwSymptomeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwSymptomeRowDeleted As viwSymptomeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwSymptomeRow(ByVal row As viwSymptomeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwSymptomeRow(ByVal ksgUlzerWundenTumore As Integer, ByVal ksgSchmerzSymptomatik As Integer, ByVal ksgRespiratKardialSymptomatik As Integer, ByVal ksgNeuroPsychoSymptomatik As Integer, ByVal ksgUroGenitalSymptomatik As Integer, ByVal ksgGastroSymptomatik As Integer, ByVal ksgSonstigeSymptomatik As Integer, ByVal ksgSonstiges As String, ByVal ksg_patid As Integer) As viwSymptomeRow
            Dim rowviwSymptomeRow As viwSymptomeRow = CType(Me.NewRow,viwSymptomeRow)
            Dim columnValuesArray() As Object = New Object() {ksgUlzerWundenTumore, ksgSchmerzSymptomatik, ksgRespiratKardialSymptomatik, ksgNeuroPsychoSymptomatik, ksgUroGenitalSymptomatik, ksgGastroSymptomatik, ksgSonstigeSymptomatik, ksgSonstiges, ksg_patid}
            rowviwSymptomeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwSymptomeRow)
            Return rowviwSymptomeRow
        End Function
        
    End Class
    
End Class
