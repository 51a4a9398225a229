' Defines a typed DataSet whose tables hold their columns in cached DataColumn fields and hand
' back their rows as typed row objects. A table builds its columns in InitClass when it is
' constructed. InitVars looks those same fields up again by column name after cloning or
' deserialization, so the names used in the two methods must stay identical. Rows are added and
' removed through the base Rows collection. Each overridden On* hook calls the base first, then
' re-raises the change as a typed event only when a handler is attached. The shared
' GetTypedTableSchema supplies an XML schema type and adds the whole dataset schema to the
' caller's schema set unless a byte-identical copy is already there.
Partial Public Class _SAPV_QUATALINDataSet
    Inherits DataSet

    Partial Public Class tblkommunikationDataTable
        Inherits TypedTableBase(Of tblkommunikationRow)

        ''' <summary>
        ''' Runs after a row has been deleted. The base call comes first, so ordinary DataTable
        ''' RowDeleted listeners hear about the deletion before the typed tblkommunikationRowDeleted
        ''' event is raised.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The ...Event field is the delegate VB keeps behind the event and is Nothing while no
            ' handler is attached, so the typed event object is only built when someone is
            ' listening.
            If (Not (Me.tblkommunikationRowDeletedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row; a row of any other type would throw
                ' InvalidCastException here, and e.Action is passed on unchanged.
                RaiseEvent tblkommunikationRowDeleted(Me, New tblkommunikationRowChangeEvent(CType(e.Row,tblkommunikationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the deletion takes effect, so handlers of tblkommunikationRowDeleting still
        ''' see the row in its pre-delete state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblkommunikationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblkommunikationRowDeleting(Me, New tblkommunikationRowChangeEvent(CType(e.Row,tblkommunikationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove is equivalent to Delete followed by AcceptChanges, so the row is dropped at
        ''' once and no pending deletion remains for a later database update; call Delete on the row
        ''' when the removal must be written back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblkommunikationRow(ByVal row As tblkommunikationRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type for this table, used as the schema provider during XML
        ''' serialization: a sequence of any XSD-namespace elements followed by one diffgram
        ''' element, plus two fixed attributes naming the dataset namespace and the table type. As a
        ''' side effect, it registers the dataset's full schema in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' This throwaway dataset is only read for its Namespace and its serializable schema;
            ' no rows are added to it.
            Dim ds As _SAPV_QUATALINDataSet = New _SAPV_QUATALINDataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the embedded schema elements
            ' optional and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the content only where a matching schema is available and
            ' otherwise accepts it as is.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once; MaxOccurs keeps its default of 1, so
            ' exactly one is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue binds the attribute to the dataset's namespace, so a reader can tell
            ' which dataset the table belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblkommunikationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the schema for the whole dataset, not just this table,
            ' so every table type sharing the namespace competes to add the same schema.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this namespace, each one is serialized and
            ' compared byte by byte with ours, so that an identical schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Our schema is written once into s1. s2 is cleared with SetLength(0) and
                    ' refilled for each candidate, so one buffer serves every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is cheap: streams of different lengths cannot be
                        ' identical, so the byte loop only runs for same-size candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance together while their bytes agree. For two
                            ' 3-byte streams that differ at index 1, the second ReadByte pair
                            ' mismatches, the loop stops with s1.Position at 2, and since 2 is not
                            ' 3 the next candidate schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding anything and xs keeps a single copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched. A differing schema
            ' that shares the namespace stays in xs alongside the new one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viwFachdienstListeDeckblattDataTable
        Inherits TypedTableBase(Of viwFachdienstListeDeckblattRow)

        ''' <summary>
        ''' Each column field is assigned twice over the table's life: by InitClass when the columns
        ''' are built, and by InitVars when an existing table is rebound. The column properties
        ''' below return these fields directly.
        ''' </summary>
        Private columnbtnName As DataColumn

        Private columnfdiid As DataColumn

        Private columnperName1 As DataColumn

        Private columnperName2 As DataColumn

        Private columnpername3 As DataColumn

        Private columnperplz As DataColumn

        Private columnperstr As DataColumn

        Private columnkomtyp As DataColumn

        Private columnkomeintrag As DataColumn

        Private columnkompriorität As DataColumn

        Private columnperid As DataColumn

        Private columnpfd_patid As DataColumn

        Private columnperort As DataColumn

        ''' <summary>
        ''' The table name is set before initialization. BeginInit and EndInit bracket InitClass so
        ''' that all the column additions and constraint settings are applied as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viwFachdienstListeDeckblatt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table that must belong to a DataSet, since
        ''' table.DataSet is dereferenced. CaseSensitive, Locale and Namespace are taken over only
        ''' when they differ from that dataset's values; otherwise this table follows whichever
        ''' dataset it joins. No columns are created or cached here, so the column fields stay
        ''' Nothing until InitVars runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which compares culture names rather than
            ' object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Deserialization constructor: the base restores the columns and rows from info, and
        ''' InitVars then binds the cached fields to those restored columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Each column property returns its cached field and is Nothing until InitClass or InitVars
        ''' has assigned it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property btnNameColumn() As DataColumn
            Get
                Return Me.columnbtnName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fdiidColumn() As DataColumn
            Get
                Return Me.columnfdiid
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perName1Column() As DataColumn
            Get
                Return Me.columnperName1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perName2Column() As DataColumn
            Get
                Return Me.columnperName2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pername3Column() As DataColumn
            Get
                Return Me.columnpername3
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perplzColumn() As DataColumn
            Get
                Return Me.columnperplz
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perstrColumn() As DataColumn
            Get
                Return Me.columnperstr
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property komtypColumn() As DataColumn
            Get
                Return Me.columnkomtyp
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property komeintragColumn() As DataColumn
            Get
                Return Me.columnkomeintrag
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property komprioritätColumn() As DataColumn
            Get
                Return Me.columnkompriorität
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property peridColumn() As DataColumn
            Get
                Return Me.columnperid
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pfd_patidColumn() As DataColumn
            Get
                Return Me.columnpfd_patid
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perortColumn() As DataColumn
            Get
                Return Me.columnperort
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids; the value is simply the
        ''' number of rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access from 0 to Count minus 1; an index outside that range throws, and the
        ''' stored row is cast to the typed row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwFachdienstListeDeckblattRow
            Get
                Return CType(Me.Rows(index),viwFachdienstListeDeckblattRow)
            End Get
        End Property

        ''' <summary>
        ''' Each of these four events is raised by the matching On* override below, and only when at
        ''' least one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeDeckblattRowChanging As viwFachdienstListeDeckblattRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeDeckblattRowChanged As viwFachdienstListeDeckblattRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeDeckblattRowDeleting As viwFachdienstListeDeckblattRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwFachdienstListeDeckblattRowDeleted As viwFachdienstListeDeckblattRowChangeEventHandler

        ''' <summary>
        ''' The row should come from NewviwFachdienstListeDeckblattRow. The base Rows.Add throws if
        ''' the row already belongs to this or another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwFachdienstListeDeckblattRow(ByVal row As viwFachdienstListeDeckblattRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The values are assigned by position through ItemArray, so the parameter order must match
        ''' the column order in InitClass. For example, kompriorität is the tenth value and lands in
        ''' the tenth column, kompriorität. A Nothing btnName leaves that column null, and the
        ''' AllowDBNull rule rejects it when the row is added; strings longer than a column's
        ''' MaxLength are also rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwFachdienstListeDeckblattRow( _
                    ByVal btnName As String,  _
                    ByVal fdiid As Integer,  _
                    ByVal perName1 As String,  _
                    ByVal perName2 As String,  _
                    ByVal pername3 As String,  _
                    ByVal perplz As String,  _
                    ByVal perstr As String,  _
                    ByVal komtyp As String,  _
                    ByVal komeintrag As String,  _
                    ByVal kompriorität As Integer,  _
                    ByVal perid As Integer,  _
                    ByVal pfd_patid As Integer,  _
                    ByVal perort As String) As viwFachdienstListeDeckblattRow
            Dim rowviwFachdienstListeDeckblattRow As viwFachdienstListeDeckblattRow = CType(Me.NewRow,viwFachdienstListeDeckblattRow)
            Dim columnValuesArray() As Object = New Object() {btnName, fdiid, perName1, perName2, pername3, perplz, perstr, komtyp, komeintrag, kompriorität, perid, pfd_patid, perort}
            rowviwFachdienstListeDeckblattRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwFachdienstListeDeckblattRow)
            Return rowviwFachdienstListeDeckblattRow
        End Function

        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies the schema.
        ''' InitVars then rebinds the clone's cached fields to the clone's own columns by name, so
        ''' its typed column properties do not refer to stale column objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As viwFachdienstListeDeckblattDataTable = CType(MyBase.Clone,viwFachdienstListeDeckblattDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy operations produce this typed table instead of a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New viwFachdienstListeDeckblattDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name in the existing collection. A name that is not present
        ''' yields Nothing, which leaves the matching typed property Nothing instead of throwing
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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

        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray positions that
        ''' AddviwFachdienstListeDeckblattRow relies on. All columns map as XML elements, and none
        ''' has a default value or expression.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnbtnName = New DataColumn("btnName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtnName)
            Me.columnfdiid = New DataColumn("fdiid", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdiid)
            Me.columnperName1 = New DataColumn("perName1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName1)
            Me.columnperName2 = New DataColumn("perName2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName2)
            Me.columnpername3 = New DataColumn("pername3", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpername3)
            Me.columnperplz = New DataColumn("perplz", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperplz)
            Me.columnperstr = New DataColumn("perstr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperstr)
            Me.columnkomtyp = New DataColumn("komtyp", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkomtyp)
            Me.columnkomeintrag = New DataColumn("komeintrag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkomeintrag)
            Me.columnkompriorität = New DataColumn("kompriorität", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkompriorität)
            Me.columnperid = New DataColumn("perid", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperid)
            Me.columnpfd_patid = New DataColumn("pfd_patid", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfd_patid)
            Me.columnperort = New DataColumn("perort", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperort)
            ' Only btnName, fdiid, perid and pfd_patid refuse DBNull. MaxLength applies to the
            ' string columns, with perName1 and pername3 allowing 1000 characters and perplz only
            ' 20.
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

        ''' <summary>
        ''' The returned row is detached until it is passed to AddviwFachdienstListeDeckblattRow, so
        ''' until then it is not counted or indexed by this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewviwFachdienstListeDeckblattRow() As viwFachdienstListeDeckblattRow
            Return CType(Me.NewRow,viwFachdienstListeDeckblattRow)
        End Function

        ''' <summary>
        ''' NewRow calls this factory, which is why the casts in Item,
        ''' NewviwFachdienstListeDeckblattRow and the Add overload succeed for rows created by this
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New viwFachdienstListeDeckblattRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type this table produces.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(viwFachdienstListeDeckblattRow)
        End Function

        ''' <summary>
        ''' Runs after a row change has been applied; the base listeners fire first, then the typed
        ''' Changed event with the same action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwFachdienstListeDeckblattRowChangedEvent) Is Nothing) Then
                RaiseEvent viwFachdienstListeDeckblattRowChanged(Me, New viwFachdienstListeDeckblattRowChangeEvent(CType(e.Row,viwFachdienstListeDeckblattRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a row change is committed, so typed Changing handlers see the change while
        ''' it is still in progress.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwFachdienstListeDeckblattRowChangingEvent) Is Nothing) Then
                RaiseEvent viwFachdienstListeDeckblattRowChanging(Me, New viwFachdienstListeDeckblattRowChangeEvent(CType(e.Row,viwFachdienstListeDeckblattRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Mirrors the deleted hook above: the base RowDeleted fires first, then the typed event
        ''' carries the row cast to viwFachdienstListeDeckblattRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwFachdienstListeDeckblattRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwFachdienstListeDeckblattRowDeleted(Me, New viwFachdienstListeDeckblattRowChangeEvent(CType(e.Row,viwFachdienstListeDeckblattRow), e.Action))
            End If
        End Sub

    End Class

End Class
