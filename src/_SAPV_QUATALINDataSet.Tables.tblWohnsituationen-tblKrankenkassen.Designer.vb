Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWohnsituationenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWohnsituationenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblWohnsituationenRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblWohnsituationenRowDeleted(Me, New tblWohnsituationenRowChangeEvent(CType(e.Row,tblWohnsituationenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblWohnsituationenRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblWohnsituationenRowDeleting(Me, New tblWohnsituationenRowChangeEvent(CType(e.Row,tblWohnsituationenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblWohnsituationenRow(ByVal row As tblWohnsituationenRow)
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
            attribute2.FixedValue = "tblWohnsituationenDataTable"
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
    Partial Public Class tblKrankenkassenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblKrankenkassenRow)
        
        Private columngkvid As Global.System.Data.DataColumn
        
        Private columngkvName As Global.System.Data.DataColumn
        
        Private columngkvStrasse As Global.System.Data.DataColumn
        
        Private columngkvPLZ As Global.System.Data.DataColumn
        
        Private columngkvOrt As Global.System.Data.DataColumn
        
        Private columngkvTelefon As Global.System.Data.DataColumn
        
        Private columngkvFax As Global.System.Data.DataColumn
        
        Private columngkvEmail As Global.System.Data.DataColumn
        
        Private columngkvNameASP As Global.System.Data.DataColumn
        
        Private columngkvTelefonASP As Global.System.Data.DataColumn
        
        Private columngkvFaxASP As Global.System.Data.DataColumn
        
        Private columngkvEmailASP As Global.System.Data.DataColumn
        
        Private columngkvURL As Global.System.Data.DataColumn
        
        Private columngkvBetriebsNummer As Global.System.Data.DataColumn
        
        Private columngkvBetriebsNummerOst As Global.System.Data.DataColumn
        
        Private columngkvaktiv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblKrankenkassen"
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
        Public ReadOnly Property gkvidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvStrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvStrasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvPLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvOrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvOrt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvNameASPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvNameASP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvTelefonASPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvTelefonASP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvFaxASPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvFaxASP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvEmailASPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvEmailASP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvURL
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvBetriebsNummerOstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvBetriebsNummerOst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gkvaktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvaktiv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblKrankenkassenRow
            Get
                Return CType(Me.Rows(index),tblKrankenkassenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblKrankenkassenRowChanging As tblKrankenkassenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblKrankenkassenRowChanged As tblKrankenkassenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblKrankenkassenRowDeleting As tblKrankenkassenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblKrankenkassenRowDeleted As tblKrankenkassenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblKrankenkassenRow(ByVal row As tblKrankenkassenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblKrankenkassenRow( _
                    ByVal gkvName As String,  _
                    ByVal gkvStrasse As String,  _
                    ByVal gkvPLZ As String,  _
                    ByVal gkvOrt As String,  _
                    ByVal gkvTelefon As String,  _
                    ByVal gkvFax As String,  _
                    ByVal gkvEmail As String,  _
                    ByVal gkvNameASP As String,  _
                    ByVal gkvTelefonASP As String,  _
                    ByVal gkvFaxASP As String,  _
                    ByVal gkvEmailASP As String,  _
                    ByVal gkvURL As String,  _
                    ByVal gkvBetriebsNummer As String,  _
                    ByVal gkvBetriebsNummerOst As String,  _
                    ByVal gkvaktiv As Boolean) As tblKrankenkassenRow
            Dim rowtblKrankenkassenRow As tblKrankenkassenRow = CType(Me.NewRow,tblKrankenkassenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, gkvName, gkvStrasse, gkvPLZ, gkvOrt, gkvTelefon, gkvFax, gkvEmail, gkvNameASP, gkvTelefonASP, gkvFaxASP, gkvEmailASP, gkvURL, gkvBetriebsNummer, gkvBetriebsNummerOst, gkvaktiv}
            rowtblKrankenkassenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblKrankenkassenRow)
            Return rowtblKrankenkassenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBygkvid(ByVal gkvid As Integer) As tblKrankenkassenRow
            Return CType(Me.Rows.Find(New Object() {gkvid}),tblKrankenkassenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblKrankenkassenDataTable = CType(MyBase.Clone,tblKrankenkassenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblKrankenkassenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngkvid = MyBase.Columns("gkvid")
            Me.columngkvName = MyBase.Columns("gkvName")
            Me.columngkvStrasse = MyBase.Columns("gkvStrasse")
            Me.columngkvPLZ = MyBase.Columns("gkvPLZ")
            Me.columngkvOrt = MyBase.Columns("gkvOrt")
            Me.columngkvTelefon = MyBase.Columns("gkvTelefon")
            Me.columngkvFax = MyBase.Columns("gkvFax")
            Me.columngkvEmail = MyBase.Columns("gkvEmail")
            Me.columngkvNameASP = MyBase.Columns("gkvNameASP")
            Me.columngkvTelefonASP = MyBase.Columns("gkvTelefonASP")
            Me.columngkvFaxASP = MyBase.Columns("gkvFaxASP")
            Me.columngkvEmailASP = MyBase.Columns("gkvEmailASP")
            Me.columngkvURL = MyBase.Columns("gkvURL")
            Me.columngkvBetriebsNummer = MyBase.Columns("gkvBetriebsNummer")
            Me.columngkvBetriebsNummerOst = MyBase.Columns("gkvBetriebsNummerOst")
            Me.columngkvaktiv = MyBase.Columns("gkvaktiv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngkvid = New Global.System.Data.DataColumn("gkvid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvid)
            Me.columngkvName = New Global.System.Data.DataColumn("gkvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvName)
            Me.columngkvStrasse = New Global.System.Data.DataColumn("gkvStrasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvStrasse)
            Me.columngkvPLZ = New Global.System.Data.DataColumn("gkvPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvPLZ)
            Me.columngkvOrt = New Global.System.Data.DataColumn("gkvOrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvOrt)
            Me.columngkvTelefon = New Global.System.Data.DataColumn("gkvTelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvTelefon)
            Me.columngkvFax = New Global.System.Data.DataColumn("gkvFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvFax)
            Me.columngkvEmail = New Global.System.Data.DataColumn("gkvEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvEmail)
            Me.columngkvNameASP = New Global.System.Data.DataColumn("gkvNameASP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvNameASP)
            Me.columngkvTelefonASP = New Global.System.Data.DataColumn("gkvTelefonASP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvTelefonASP)
            Me.columngkvFaxASP = New Global.System.Data.DataColumn("gkvFaxASP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvFaxASP)
            Me.columngkvEmailASP = New Global.System.Data.DataColumn("gkvEmailASP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvEmailASP)
            Me.columngkvURL = New Global.System.Data.DataColumn("gkvURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvURL)
            Me.columngkvBetriebsNummer = New Global.System.Data.DataColumn("gkvBetriebsNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvBetriebsNummer)
            Me.columngkvBetriebsNummerOst = New Global.System.Data.DataColumn("gkvBetriebsNummerOst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvBetriebsNummerOst)
            Me.columngkvaktiv = New Global.System.Data.DataColumn("gkvaktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvaktiv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngkvid}, true))
            Me.columngkvid.AutoIncrement = true
            Me.columngkvid.AutoIncrementSeed = -1
            Me.columngkvid.AutoIncrementStep = -1
            Me.columngkvid.AllowDBNull = false
            Me.columngkvid.ReadOnly = true
            Me.columngkvid.Unique = true
            Me.columngkvName.MaxLength = 255
            Me.columngkvStrasse.MaxLength = 255
            Me.columngkvPLZ.MaxLength = 10
            Me.columngkvOrt.MaxLength = 255
            Me.columngkvTelefon.Caption = "Telefon"
            Me.columngkvTelefon.MaxLength = 255
            Me.columngkvFax.MaxLength = 255
            Me.columngkvEmail.MaxLength = 255
            Me.columngkvNameASP.MaxLength = 255
            Me.columngkvTelefonASP.MaxLength = 255
            Me.columngkvFaxASP.MaxLength = 255
            Me.columngkvEmailASP.MaxLength = 255
            Me.columngkvURL.MaxLength = 255
            Me.columngkvBetriebsNummer.MaxLength = 50
            Me.columngkvBetriebsNummerOst.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblKrankenkassenRow() As tblKrankenkassenRow
            Return CType(Me.NewRow,tblKrankenkassenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblKrankenkassenRow(builder)
        End Function
        
    End Class
    
End Class
