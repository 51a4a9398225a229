Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwFachdienstListeOhneTelDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwFachdienstListeOhneTelRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "viwFachdienstListeOhneTelDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class viwFachdienstListeHauptTelDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwFachdienstListeHauptTelRow)
        
        Private columnbtnName As Global.System.Data.DataColumn
        
        Private columnfdiid As Global.System.Data.DataColumn
        
        Private columnperName1 As Global.System.Data.DataColumn
        
        Private columnperName2 As Global.System.Data.DataColumn
        
        Private columnpername3 As Global.System.Data.DataColumn
        
        Private columnperplz As Global.System.Data.DataColumn
        
        Private columnperstr As Global.System.Data.DataColumn
        
        Private columnkomtyp As Global.System.Data.DataColumn
        
        Private columnkomeintrag As Global.System.Data.DataColumn
        
        Private columnkompriorität As Global.System.Data.DataColumn
        
        Private columnperid As Global.System.Data.DataColumn
        
        Private columnpfd_patid As Global.System.Data.DataColumn
        
        Private columnperort As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viwFachdienstListeHauptTel"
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
        Public ReadOnly Property btnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fdiidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdiid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnperName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pername3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpername3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perplzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperplz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperstr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property komtypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkomtyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property komeintragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkomeintrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property komprioritätColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkompriorität
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property peridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pfd_patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfd_patid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperort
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwFachdienstListeHauptTelRow
            Get
                Return CType(Me.Rows(index),viwFachdienstListeHauptTelRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeHauptTelRowChanging As viwFachdienstListeHauptTelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeHauptTelRowChanged As viwFachdienstListeHauptTelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeHauptTelRowDeleting As viwFachdienstListeHauptTelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeHauptTelRowDeleted As viwFachdienstListeHauptTelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwFachdienstListeHauptTelRow(ByVal row As viwFachdienstListeHauptTelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwFachdienstListeHauptTelRow(ByVal btnName As String, ByVal fdiid As Integer, ByVal perName1 As String, ByVal perName2 As String, ByVal pername3 As String, ByVal perplz As String, ByVal perstr As String, ByVal komtyp As String, ByVal komeintrag As String, ByVal kompriorität As Integer, ByVal perid As Integer, ByVal pfd_patid As Integer, ByVal perort As String) As viwFachdienstListeHauptTelRow
            Dim rowviwFachdienstListeHauptTelRow As viwFachdienstListeHauptTelRow = CType(Me.NewRow,viwFachdienstListeHauptTelRow)
            Dim columnValuesArray() As Object = New Object() {btnName, fdiid, perName1, perName2, pername3, perplz, perstr, komtyp, komeintrag, kompriorität, perid, pfd_patid, perort}
            rowviwFachdienstListeHauptTelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwFachdienstListeHauptTelRow)
            Return rowviwFachdienstListeHauptTelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwFachdienstListeHauptTelDataTable = CType(MyBase.Clone,viwFachdienstListeHauptTelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwFachdienstListeHauptTelDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnbtnName = MyBase.Columns("btnName")
            Me.columnfdiid = MyBase.Columns("fdiid")
            Me.columnperName1 = MyBase.Columns("perName1")
            Me.columnperName2 = MyBase.Columns("perName2")
            Me.columnpername3 = MyBase.Columns("pername3")
            Me.columnperplz = MyBase.Columns("perplz")
            Me.columnperstr = MyBase.Columns("perstr")
            Me.columnkomtyp = MyBase.Columns("komtyp")
            Me.columnkomeintrag = MyBase.Columns("komeintrag")
            Me.columnkompriorität = MyBase.Columns("kompriorität")
            Me.columnperid = MyBase.Columns("perid")
            Me.columnpfd_patid = MyBase.Columns("pfd_patid")
            Me.columnperort = MyBase.Columns("perort")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnbtnName = New Global.System.Data.DataColumn("btnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtnName)
            Me.columnfdiid = New Global.System.Data.DataColumn("fdiid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdiid)
            Me.columnperName1 = New Global.System.Data.DataColumn("perName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName1)
            Me.columnperName2 = New Global.System.Data.DataColumn("perName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName2)
            Me.columnpername3 = New Global.System.Data.DataColumn("pername3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpername3)
            Me.columnperplz = New Global.System.Data.DataColumn("perplz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperplz)
            Me.columnperstr = New Global.System.Data.DataColumn("perstr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperstr)
            Me.columnkomtyp = New Global.System.Data.DataColumn("komtyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkomtyp)
            Me.columnkomeintrag = New Global.System.Data.DataColumn("komeintrag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkomeintrag)
            Me.columnkompriorität = New Global.System.Data.DataColumn("kompriorität", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkompriorität)
            Me.columnperid = New Global.System.Data.DataColumn("perid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperid)
            Me.columnpfd_patid = New Global.System.Data.DataColumn("pfd_patid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfd_patid)
            Me.columnperort = New Global.System.Data.DataColumn("perort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperort)
            Me.columnbtnName.AllowDBNull = false
            Me.columnbtnName.MaxLength = 255
            Me.columnfdiid.AllowDBNull = false
            Me.columnperName1.MaxLength = 1000
            Me.columnperName2.MaxLength = 255
            Me.columnpername3.MaxLength = 1000
            Me.columnperplz.MaxLength = 20
            Me.columnperstr.MaxLength = 255
            Me.columnkomtyp.MaxLength = 255
            Me.columnkomeintrag.MaxLength = 255
            Me.columnperid.AllowDBNull = false
            Me.columnpfd_patid.AllowDBNull = false
            Me.columnperort.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewviwFachdienstListeHauptTelRow() As viwFachdienstListeHauptTelRow
            Return CType(Me.NewRow,viwFachdienstListeHauptTelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwFachdienstListeHauptTelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwFachdienstListeHauptTelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwFachdienstListeHauptTelRowChangedEvent) Is Nothing) Then
                RaiseEvent viwFachdienstListeHauptTelRowChanged(Me, New viwFachdienstListeHauptTelRowChangeEvent(CType(e.Row,viwFachdienstListeHauptTelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwFachdienstListeHauptTelRowChangingEvent) Is Nothing) Then
                RaiseEvent viwFachdienstListeHauptTelRowChanging(Me, New viwFachdienstListeHauptTelRowChangeEvent(CType(e.Row,viwFachdienstListeHauptTelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwFachdienstListeHauptTelRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwFachdienstListeHauptTelRowDeleted(Me, New viwFachdienstListeHauptTelRowChangeEvent(CType(e.Row,viwFachdienstListeHauptTelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viwFachdienstListeHauptTelRowDeletingEvent) Is Nothing) Then
                RaiseEvent viwFachdienstListeHauptTelRowDeleting(Me, New viwFachdienstListeHauptTelRowChangeEvent(CType(e.Row,viwFachdienstListeHauptTelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveviwFachdienstListeHauptTelRow(ByVal row As viwFachdienstListeHauptTelRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
