Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwLeistungslisteDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwLeistungslisteDetailRow)
        
        Private columnpatid As Global.System.Data.DataColumn
        
        Private columnpatNummer As Global.System.Data.DataColumn
        
        Private columnpatIstWeiblich As Global.System.Data.DataColumn
        
        Private columnpatGeburtstag As Global.System.Data.DataColumn
        
        Private columnpatErstkontakt As Global.System.Data.DataColumn
        
        Private columnpataktiv As Global.System.Data.DataColumn
        
        Private columnpatVersichertennummer As Global.System.Data.DataColumn
        
        Private columnKV As Global.System.Data.DataColumn
        
        Private columnPatientZuname As Global.System.Data.DataColumn
        
        Private columnPatientVorname As Global.System.Data.DataColumn
        
        Private columnPatientStrasse As Global.System.Data.DataColumn
        
        Private columnPatientPLZ As Global.System.Data.DataColumn
        
        Private columnPatientOrt As Global.System.Data.DataColumn
        
        Private columnvlfDatumVon As Global.System.Data.DataColumn
        
        Private columnvlfDatumBis As Global.System.Data.DataColumn
        
        Private columnvlfZeitPatient As Global.System.Data.DataColumn
        
        Private columnvlfZeitAngehoerige As Global.System.Data.DataColumn
        
        Private columnvlfZeitSystemisch As Global.System.Data.DataColumn
        
        Private columnvlfBeschreibung As Global.System.Data.DataColumn
        
        Private columnvlfFahrtZeit As Global.System.Data.DataColumn
        
        Private columnvlfKilometer As Global.System.Data.DataColumn
        
        Private columnvlfHausbesuch As Global.System.Data.DataColumn
        
        Private columnPatientTitel As Global.System.Data.DataColumn
        
        Private columnMitarbeiterTitel As Global.System.Data.DataColumn
        
        Private columnMitarbeiterZuname As Global.System.Data.DataColumn
        
        Private columnMitarbeiterVorname As Global.System.Data.DataColumn
        
        Private columnlsttext As Global.System.Data.DataColumn
        
        Private columnvlfIstRufBereitschaft As Global.System.Data.DataColumn
        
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
        Public Function NewviwLeistungslisteDetailRow() As viwLeistungslisteDetailRow
            Return CType(Me.NewRow,viwLeistungslisteDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwLeistungslisteDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwLeistungslisteDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwLeistungslisteDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRowChanged(Me, New viwLeistungslisteDetailRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwLeistungslisteDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRowChanging(Me, New viwLeistungslisteDetailRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwLeistungslisteDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRowDeleted(Me, New viwLeistungslisteDetailRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viwLeistungslisteDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent viwLeistungslisteDetailRowDeleting(Me, New viwLeistungslisteDetailRowChangeEvent(CType(e.Row,viwLeistungslisteDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveviwLeistungslisteDetailRow(ByVal row As viwLeistungslisteDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "viwLeistungslisteDetailDataTable"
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
    Partial Public Class viwLeistungslisteDetailRufbereitschaftDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwLeistungslisteDetailRufbereitschaftRow)
        
        Private columnpatid As Global.System.Data.DataColumn
        
        Private columnpatNummer As Global.System.Data.DataColumn
        
        Private columnpatIstWeiblich As Global.System.Data.DataColumn
        
        Private columnpatGeburtstag As Global.System.Data.DataColumn
        
        Private columnpatErstkontakt As Global.System.Data.DataColumn
        
        Private columnpataktiv As Global.System.Data.DataColumn
        
        Private columnpatVersichertennummer As Global.System.Data.DataColumn
        
        Private columnKV As Global.System.Data.DataColumn
        
        Private columnPatientZuname As Global.System.Data.DataColumn
        
        Private columnPatientVorname As Global.System.Data.DataColumn
        
        Private columnPatientStrasse As Global.System.Data.DataColumn
        
        Private columnPatientPLZ As Global.System.Data.DataColumn
        
        Private columnPatientOrt As Global.System.Data.DataColumn
        
        Private columnvlfDatumVon As Global.System.Data.DataColumn
        
        Private columnvlfDatumBis As Global.System.Data.DataColumn
        
        Private columnvlfZeitPatient As Global.System.Data.DataColumn
        
        Private columnvlfZeitAngehoerige As Global.System.Data.DataColumn
        
        Private columnvlfZeitSystemisch As Global.System.Data.DataColumn
        
        Private columnvlfBeschreibung As Global.System.Data.DataColumn
        
        Private columnvlfFahrtZeit As Global.System.Data.DataColumn
        
        Private columnvlfKilometer As Global.System.Data.DataColumn
        
        Private columnvlfHausbesuch As Global.System.Data.DataColumn
        
        Private columnPatientTitel As Global.System.Data.DataColumn
        
        Private columnMitarbeiterTitel As Global.System.Data.DataColumn
        
        Private columnMitarbeiterZuname As Global.System.Data.DataColumn
        
        Private columnMitarbeiterVorname As Global.System.Data.DataColumn
        
        Private columnlsttext As Global.System.Data.DataColumn
        
        Private columnvlfIstRufBereitschaft As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viwLeistungslisteDetailRufbereitschaft"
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
        Public ReadOnly Property patidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patIstWeiblichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatIstWeiblich
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patGeburtstagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatGeburtstag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patErstkontaktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatErstkontakt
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
        Public ReadOnly Property patVersichertennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatVersichertennummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientZunameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientZuname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientVornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientVorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientStrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientStrasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientPLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientOrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientOrt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfDatumVonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfDatumVon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfDatumBisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfDatumBis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfZeitPatientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfZeitPatient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfZeitAngehoerigeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfZeitAngehoerige
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfZeitSystemischColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfZeitSystemisch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfBeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfBeschreibung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfFahrtZeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfFahrtZeit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfKilometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfKilometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfHausbesuchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfHausbesuch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientTitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientTitel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MitarbeiterTitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitarbeiterTitel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MitarbeiterZunameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitarbeiterZuname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MitarbeiterVornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitarbeiterVorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lsttextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlsttext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vlfIstRufBereitschaftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfIstRufBereitschaft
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwLeistungslisteDetailRufbereitschaftRow
            Get
                Return CType(Me.Rows(index),viwLeistungslisteDetailRufbereitschaftRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwLeistungslisteDetailRufbereitschaftRowChanging As viwLeistungslisteDetailRufbereitschaftRowChangeEventHandler
        
    End Class
    
End Class
