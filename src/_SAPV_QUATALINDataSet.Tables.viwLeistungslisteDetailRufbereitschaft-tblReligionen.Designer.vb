Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwLeistungslisteDetailRufbereitschaftDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwLeistungslisteDetailRufbereitschaftRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwLeistungslisteDetailRufbereitschaftRowChanged As viwLeistungslisteDetailRufbereitschaftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwLeistungslisteDetailRufbereitschaftRowDeleting As viwLeistungslisteDetailRufbereitschaftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwLeistungslisteDetailRufbereitschaftRowDeleted As viwLeistungslisteDetailRufbereitschaftRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwLeistungslisteDetailRufbereitschaftRow(ByVal row As viwLeistungslisteDetailRufbereitschaftRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwLeistungslisteDetailRufbereitschaftRow( _
                    ByVal patid As Integer,  _
                    ByVal patNummer As String,  _
                    ByVal patIstWeiblich As Boolean,  _
                    ByVal patGeburtstag As Date,  _
                    ByVal patErstkontakt As Date,  _
                    ByVal pataktiv As Boolean,  _
                    ByVal patVersichertennummer As String,  _
                    ByVal KV As String,  _
                    ByVal PatientZuname As String,  _
                    ByVal PatientVorname As String,  _
                    ByVal PatientStrasse As String,  _
                    ByVal PatientPLZ As String,  _
                    ByVal PatientOrt As String,  _
                    ByVal vlfDatumVon As Date,  _
                    ByVal vlfDatumBis As Date,  _
                    ByVal vlfZeitPatient As Decimal,  _
                    ByVal vlfZeitAngehoerige As Decimal,  _
                    ByVal vlfZeitSystemisch As Decimal,  _
                    ByVal vlfBeschreibung As String,  _
                    ByVal vlfFahrtZeit As Decimal,  _
                    ByVal vlfKilometer As Decimal,  _
                    ByVal vlfHausbesuch As Boolean,  _
                    ByVal PatientTitel As String,  _
                    ByVal MitarbeiterTitel As String,  _
                    ByVal MitarbeiterZuname As String,  _
                    ByVal MitarbeiterVorname As String,  _
                    ByVal lsttext As String,  _
                    ByVal vlfIstRufBereitschaft As Boolean) As viwLeistungslisteDetailRufbereitschaftRow
            Dim rowviwLeistungslisteDetailRufbereitschaftRow As viwLeistungslisteDetailRufbereitschaftRow = CType(Me.NewRow,viwLeistungslisteDetailRufbereitschaftRow)
            Dim columnValuesArray() As Object = New Object() {patid, patNummer, patIstWeiblich, patGeburtstag, patErstkontakt, pataktiv, patVersichertennummer, KV, PatientZuname, PatientVorname, PatientStrasse, PatientPLZ, PatientOrt, vlfDatumVon, vlfDatumBis, vlfZeitPatient, vlfZeitAngehoerige, vlfZeitSystemisch, vlfBeschreibung, vlfFahrtZeit, vlfKilometer, vlfHausbesuch, PatientTitel, MitarbeiterTitel, MitarbeiterZuname, MitarbeiterVorname, lsttext, vlfIstRufBereitschaft}
            rowviwLeistungslisteDetailRufbereitschaftRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwLeistungslisteDetailRufbereitschaftRow)
            Return rowviwLeistungslisteDetailRufbereitschaftRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwLeistungslisteDetailRufbereitschaftDataTable = CType(MyBase.Clone,viwLeistungslisteDetailRufbereitschaftDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwLeistungslisteDetailRufbereitschaftDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpatid = New Global.System.Data.DataColumn("patid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatid)
            Me.columnpatNummer = New Global.System.Data.DataColumn("patNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatNummer)
            Me.columnpatIstWeiblich = New Global.System.Data.DataColumn("patIstWeiblich", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatIstWeiblich)
            Me.columnpatGeburtstag = New Global.System.Data.DataColumn("patGeburtstag", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatGeburtstag)
            Me.columnpatErstkontakt = New Global.System.Data.DataColumn("patErstkontakt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatErstkontakt)
            Me.columnpataktiv = New Global.System.Data.DataColumn("pataktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpataktiv)
            Me.columnpatVersichertennummer = New Global.System.Data.DataColumn("patVersichertennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatVersichertennummer)
            Me.columnKV = New Global.System.Data.DataColumn("KV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKV)
            Me.columnPatientZuname = New Global.System.Data.DataColumn("PatientZuname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientZuname)
            Me.columnPatientVorname = New Global.System.Data.DataColumn("PatientVorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientVorname)
            Me.columnPatientStrasse = New Global.System.Data.DataColumn("PatientStrasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientStrasse)
            Me.columnPatientPLZ = New Global.System.Data.DataColumn("PatientPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientPLZ)
            Me.columnPatientOrt = New Global.System.Data.DataColumn("PatientOrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientOrt)
            Me.columnvlfDatumVon = New Global.System.Data.DataColumn("vlfDatumVon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfDatumVon)
            Me.columnvlfDatumBis = New Global.System.Data.DataColumn("vlfDatumBis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfDatumBis)
            Me.columnvlfZeitPatient = New Global.System.Data.DataColumn("vlfZeitPatient", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfZeitPatient)
            Me.columnvlfZeitAngehoerige = New Global.System.Data.DataColumn("vlfZeitAngehoerige", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfZeitAngehoerige)
            Me.columnvlfZeitSystemisch = New Global.System.Data.DataColumn("vlfZeitSystemisch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfZeitSystemisch)
            Me.columnvlfBeschreibung = New Global.System.Data.DataColumn("vlfBeschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfBeschreibung)
            Me.columnvlfFahrtZeit = New Global.System.Data.DataColumn("vlfFahrtZeit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfFahrtZeit)
            Me.columnvlfKilometer = New Global.System.Data.DataColumn("vlfKilometer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfKilometer)
            Me.columnvlfHausbesuch = New Global.System.Data.DataColumn("vlfHausbesuch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfHausbesuch)
            Me.columnPatientTitel = New Global.System.Data.DataColumn("PatientTitel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientTitel)
            Me.columnMitarbeiterTitel = New Global.System.Data.DataColumn("MitarbeiterTitel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitarbeiterTitel)
            Me.columnMitarbeiterZuname = New Global.System.Data.DataColumn("MitarbeiterZuname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitarbeiterZuname)
            Me.columnMitarbeiterVorname = New Global.System.Data.DataColumn("MitarbeiterVorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitarbeiterVorname)
            Me.columnlsttext = New Global.System.Data.DataColumn("lsttext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlsttext)
            Me.columnvlfIstRufBereitschaft = New Global.System.Data.DataColumn("vlfIstRufBereitschaft", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfIstRufBereitschaft)
            Me.columnpatid.AllowDBNull = false
            Me.columnpatNummer.AllowDBNull = false
            Me.columnpatNummer.MaxLength = 50
            Me.columnpatIstWeiblich.AllowDBNull = false
            Me.columnpatGeburtstag.AllowDBNull = false
            Me.columnpatVersichertennummer.MaxLength = 255
            Me.columnKV.MaxLength = 255
            Me.columnPatientZuname.MaxLength = 1000
            Me.columnPatientVorname.MaxLength = 255
            Me.columnPatientStrasse.MaxLength = 255
            Me.columnPatientPLZ.MaxLength = 20
            Me.columnPatientOrt.MaxLength = 255
            Me.columnvlfBeschreibung.MaxLength = 8000
            Me.columnPatientTitel.MaxLength = 100
            Me.columnMitarbeiterTitel.MaxLength = 100
            Me.columnMitarbeiterZuname.MaxLength = 1000
            Me.columnMitarbeiterVorname.MaxLength = 255
            Me.columnlsttext.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewviwLeistungslisteDetailRufbereitschaftRow() As viwLeistungslisteDetailRufbereitschaftRow
            Return CType(Me.NewRow,viwLeistungslisteDetailRufbereitschaftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwLeistungslisteDetailRufbereitschaftRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwLeistungslisteDetailRufbereitschaftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwLeistungslisteDetailRufbereitschaftRowChangedEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRufbereitschaftRowChanged(Me, New viwLeistungslisteDetailRufbereitschaftRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRufbereitschaftRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwLeistungslisteDetailRufbereitschaftRowChangingEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRufbereitschaftRowChanging(Me, New viwLeistungslisteDetailRufbereitschaftRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRufbereitschaftRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwLeistungslisteDetailRufbereitschaftRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRufbereitschaftRowDeleted(Me, New viwLeistungslisteDetailRufbereitschaftRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRufbereitschaftRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viwLeistungslisteDetailRufbereitschaftRowDeletingEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRufbereitschaftRowDeleting(Me, New viwLeistungslisteDetailRufbereitschaftRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRufbereitschaftRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveviwLeistungslisteDetailRufbereitschaftRow(ByVal row As viwLeistungslisteDetailRufbereitschaftRow)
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
            attribute2.FixedValue = "viwLeistungslisteDetailRufbereitschaftDataTable"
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
    Partial Public Class tblReligionenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblReligionenRow)
        
        Private columnrelid As Global.System.Data.DataColumn
        
        Private columnrelBezeichnung As Global.System.Data.DataColumn
        
        Private columnrelActive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblReligionen"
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
        Public ReadOnly Property relidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property relBezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelBezeichnung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property relActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelActive
            End Get
        End Property
        
    End Class
    
End Class
