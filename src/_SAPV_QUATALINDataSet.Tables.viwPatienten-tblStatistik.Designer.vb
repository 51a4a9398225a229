Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class viwPatientenDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwPatientenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveviwPatientenRow(ByVal row As viwPatientenRow)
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
            attribute2.FixedValue = "viwPatientenDataTable"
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
    Partial Public Class tblStatistikDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblStatistikRow)
        
        Private columnstaid As Global.System.Data.DataColumn
        
        Private columnstaJahr As Global.System.Data.DataColumn
        
        Private columnstaArztStellen As Global.System.Data.DataColumn
        
        Private columnstaPCPStellen As Global.System.Data.DataColumn
        
        Private columnstaSozialStellen As Global.System.Data.DataColumn
        
        Private columnstaWeitereBerufeStellen As Global.System.Data.DataColumn
        
        Private columnstaFortbildungsStunden As Global.System.Data.DataColumn
        
        Private columnstaSupervisionen As Global.System.Data.DataColumn
        
        Private columnstaWeitereLeistungen As Global.System.Data.DataColumn
        
        Private columnstaFortbildungsStundenDurchTeammitglieder As Global.System.Data.DataColumn
        
        Private columnstaErinnerungsfeierStunden As Global.System.Data.DataColumn
        
        Private columnstaAnzahlZahlungsVerzoegerung As Global.System.Data.DataColumn
        
        Private columnstaVerwaltungsstellen As Global.System.Data.DataColumn
        
        Private columnstaWeitereStundenBesuche As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblStatistik"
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
        Public ReadOnly Property staidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staArztStellenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaArztStellen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staPCPStellenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaPCPStellen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staSozialStellenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaSozialStellen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staWeitereBerufeStellenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaWeitereBerufeStellen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staFortbildungsStundenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaFortbildungsStunden
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staSupervisionenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaSupervisionen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staWeitereLeistungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaWeitereLeistungen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staFortbildungsStundenDurchTeammitgliederColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaFortbildungsStundenDurchTeammitglieder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staErinnerungsfeierStundenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaErinnerungsfeierStunden
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staAnzahlZahlungsVerzoegerungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaAnzahlZahlungsVerzoegerung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staVerwaltungsstellenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaVerwaltungsstellen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property staWeitereStundenBesucheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaWeitereStundenBesuche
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblStatistikRow
            Get
                Return CType(Me.Rows(index),tblStatistikRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStatistikRowChanging As tblStatistikRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStatistikRowChanged As tblStatistikRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStatistikRowDeleting As tblStatistikRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStatistikRowDeleted As tblStatistikRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblStatistikRow(ByVal row As tblStatistikRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblStatistikRow(ByVal staJahr As String, ByVal staArztStellen As Decimal, ByVal staPCPStellen As Decimal, ByVal staSozialStellen As Decimal, ByVal staWeitereBerufeStellen As Decimal, ByVal staFortbildungsStunden As Decimal, ByVal staSupervisionen As Integer, ByVal staWeitereLeistungen As Integer, ByVal staFortbildungsStundenDurchTeammitglieder As Decimal, ByVal staErinnerungsfeierStunden As Decimal, ByVal staAnzahlZahlungsVerzoegerung As Integer, ByVal staVerwaltungsstellen As Decimal, ByVal staWeitereStundenBesuche As Decimal) As tblStatistikRow
            Dim rowtblStatistikRow As tblStatistikRow = CType(Me.NewRow,tblStatistikRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, staJahr, staArztStellen, staPCPStellen, staSozialStellen, staWeitereBerufeStellen, staFortbildungsStunden, staSupervisionen, staWeitereLeistungen, staFortbildungsStundenDurchTeammitglieder, staErinnerungsfeierStunden, staAnzahlZahlungsVerzoegerung, staVerwaltungsstellen, staWeitereStundenBesuche}
            rowtblStatistikRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblStatistikRow)
            Return rowtblStatistikRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBystaid(ByVal staid As Integer) As tblStatistikRow
            Return CType(Me.Rows.Find(New Object() {staid}),tblStatistikRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblStatistikDataTable = CType(MyBase.Clone,tblStatistikDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblStatistikDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnstaid = MyBase.Columns("staid")
            Me.columnstaJahr = MyBase.Columns("staJahr")
            Me.columnstaArztStellen = MyBase.Columns("staArztStellen")
            Me.columnstaPCPStellen = MyBase.Columns("staPCPStellen")
            Me.columnstaSozialStellen = MyBase.Columns("staSozialStellen")
            Me.columnstaWeitereBerufeStellen = MyBase.Columns("staWeitereBerufeStellen")
            Me.columnstaFortbildungsStunden = MyBase.Columns("staFortbildungsStunden")
            Me.columnstaSupervisionen = MyBase.Columns("staSupervisionen")
            Me.columnstaWeitereLeistungen = MyBase.Columns("staWeitereLeistungen")
            Me.columnstaFortbildungsStundenDurchTeammitglieder = MyBase.Columns("staFortbildungsStundenDurchTeammitglieder")
            Me.columnstaErinnerungsfeierStunden = MyBase.Columns("staErinnerungsfeierStunden")
            Me.columnstaAnzahlZahlungsVerzoegerung = MyBase.Columns("staAnzahlZahlungsVerzoegerung")
            Me.columnstaVerwaltungsstellen = MyBase.Columns("staVerwaltungsstellen")
            Me.columnstaWeitereStundenBesuche = MyBase.Columns("staWeitereStundenBesuche")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnstaid = New Global.System.Data.DataColumn("staid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaid)
            Me.columnstaJahr = New Global.System.Data.DataColumn("staJahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaJahr)
            Me.columnstaArztStellen = New Global.System.Data.DataColumn("staArztStellen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaArztStellen)
            Me.columnstaPCPStellen = New Global.System.Data.DataColumn("staPCPStellen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaPCPStellen)
            Me.columnstaSozialStellen = New Global.System.Data.DataColumn("staSozialStellen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaSozialStellen)
            Me.columnstaWeitereBerufeStellen = New Global.System.Data.DataColumn("staWeitereBerufeStellen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaWeitereBerufeStellen)
            Me.columnstaFortbildungsStunden = New Global.System.Data.DataColumn("staFortbildungsStunden", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaFortbildungsStunden)
            Me.columnstaSupervisionen = New Global.System.Data.DataColumn("staSupervisionen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaSupervisionen)
            Me.columnstaWeitereLeistungen = New Global.System.Data.DataColumn("staWeitereLeistungen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaWeitereLeistungen)
            Me.columnstaFortbildungsStundenDurchTeammitglieder = New Global.System.Data.DataColumn("staFortbildungsStundenDurchTeammitglieder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaFortbildungsStundenDurchTeammitglieder)
            Me.columnstaErinnerungsfeierStunden = New Global.System.Data.DataColumn("staErinnerungsfeierStunden", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaErinnerungsfeierStunden)
            Me.columnstaAnzahlZahlungsVerzoegerung = New Global.System.Data.DataColumn("staAnzahlZahlungsVerzoegerung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaAnzahlZahlungsVerzoegerung)
            Me.columnstaVerwaltungsstellen = New Global.System.Data.DataColumn("staVerwaltungsstellen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaVerwaltungsstellen)
            Me.columnstaWeitereStundenBesuche = New Global.System.Data.DataColumn("staWeitereStundenBesuche", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaWeitereStundenBesuche)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnstaid}, true))
            Me.columnstaid.AutoIncrement = true
            Me.columnstaid.AutoIncrementSeed = -1
            Me.columnstaid.AutoIncrementStep = -1
            Me.columnstaid.AllowDBNull = false
            Me.columnstaid.ReadOnly = true
            Me.columnstaid.Unique = true
            Me.columnstaJahr.MaxLength = 255
            Me.columnstaArztStellen.AllowDBNull = false
            Me.columnstaArztStellen.DefaultValue = CType(0,Decimal)
            Me.columnstaPCPStellen.AllowDBNull = false
            Me.columnstaPCPStellen.DefaultValue = CType(0,Decimal)
            Me.columnstaSozialStellen.AllowDBNull = false
            Me.columnstaSozialStellen.DefaultValue = CType(0,Decimal)
            Me.columnstaWeitereBerufeStellen.AllowDBNull = false
            Me.columnstaWeitereBerufeStellen.DefaultValue = CType(0,Decimal)
            Me.columnstaFortbildungsStunden.AllowDBNull = false
            Me.columnstaFortbildungsStunden.DefaultValue = CType(0,Decimal)
            Me.columnstaSupervisionen.AllowDBNull = false
            Me.columnstaSupervisionen.DefaultValue = CType(0,Integer)
            Me.columnstaWeitereLeistungen.AllowDBNull = false
            Me.columnstaWeitereLeistungen.DefaultValue = CType(0,Integer)
            Me.columnstaFortbildungsStundenDurchTeammitglieder.AllowDBNull = false
            Me.columnstaFortbildungsStundenDurchTeammitglieder.DefaultValue = CType(0,Decimal)
            Me.columnstaErinnerungsfeierStunden.AllowDBNull = false
            Me.columnstaErinnerungsfeierStunden.DefaultValue = CType(0,Decimal)
            Me.columnstaAnzahlZahlungsVerzoegerung.AllowDBNull = false
            Me.columnstaAnzahlZahlungsVerzoegerung.DefaultValue = CType(0,Integer)
            Me.columnstaVerwaltungsstellen.AllowDBNull = false
            Me.columnstaVerwaltungsstellen.DefaultValue = CType(0,Decimal)
            Me.columnstaWeitereStundenBesuche.AllowDBNull = false
            Me.columnstaWeitereStundenBesuche.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblStatistikRow() As tblStatistikRow
            Return CType(Me.NewRow,tblStatistikRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblStatistikRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblStatistikRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblStatistikRowChanged(Me, New tblStatistikRowChangeEvent(CType(e.Row,tblStatistikRow), e.Action))
        End Sub
        
    End Class
    
End Class
