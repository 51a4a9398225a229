Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwDauerMedikationDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwDauerMedikationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mdd_mgridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdd_mgrid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mddBemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmddBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mzdidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmzdid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mzpZeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmzpZeit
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
        Public ReadOnly Property appnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mddHinweisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmddHinweis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwDauerMedikationRow
            Get
                Return CType(Me.Rows(index),viwDauerMedikationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwDauerMedikationRowChanging As viwDauerMedikationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwDauerMedikationRowChanged As viwDauerMedikationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwDauerMedikationRowDeleting As viwDauerMedikationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwDauerMedikationRowDeleted As viwDauerMedikationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwDauerMedikationRow(ByVal row As viwDauerMedikationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwDauerMedikationRow(ByVal mddid As Integer, ByVal mddName As String, ByVal mddGeneric As String, ByVal mzdDosisOld As String, ByVal mzdDosis As String, ByVal mdd_patid As Integer, ByVal mdd_mgrid As Integer, ByVal mddBemerkung As String, ByVal mzdid As Integer, ByVal mzpZeit As String, ByVal perName1 As String, ByVal perName2 As String, ByVal appname As String, ByVal indname As String, ByVal mddHinweis As String) As viwDauerMedikationRow
            Dim rowviwDauerMedikationRow As viwDauerMedikationRow = CType(Me.NewRow,viwDauerMedikationRow)
            Dim columnValuesArray() As Object = New Object() {mddid, mddName, mddGeneric, mzdDosisOld, mzdDosis, mdd_patid, mdd_mgrid, mddBemerkung, mzdid, mzpZeit, perName1, perName2, appname, indname, mddHinweis}
            rowviwDauerMedikationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwDauerMedikationRow)
            Return rowviwDauerMedikationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwDauerMedikationDataTable = CType(MyBase.Clone,viwDauerMedikationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwDauerMedikationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmddid = MyBase.Columns("mddid")
            Me.columnmddName = MyBase.Columns("mddName")
            Me.columnmddGeneric = MyBase.Columns("mddGeneric")
            Me.columnmzdDosisOld = MyBase.Columns("mzdDosisOld")
            Me.columnmzdDosis = MyBase.Columns("mzdDosis")
            Me.columnmdd_patid = MyBase.Columns("mdd_patid")
            Me.columnmdd_mgrid = MyBase.Columns("mdd_mgrid")
            Me.columnmddBemerkung = MyBase.Columns("mddBemerkung")
            Me.columnmzdid = MyBase.Columns("mzdid")
            Me.columnmzpZeit = MyBase.Columns("mzpZeit")
            Me.columnperName1 = MyBase.Columns("perName1")
            Me.columnperName2 = MyBase.Columns("perName2")
            Me.columnappname = MyBase.Columns("appname")
            Me.columnindname = MyBase.Columns("indname")
            Me.columnmddHinweis = MyBase.Columns("mddHinweis")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmddid = New Global.System.Data.DataColumn("mddid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmddid)
            Me.columnmddName = New Global.System.Data.DataColumn("mddName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmddName)
            Me.columnmddGeneric = New Global.System.Data.DataColumn("mddGeneric", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmddGeneric)
            Me.columnmzdDosisOld = New Global.System.Data.DataColumn("mzdDosisOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmzdDosisOld)
            Me.columnmzdDosis = New Global.System.Data.DataColumn("mzdDosis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmzdDosis)
            Me.columnmdd_patid = New Global.System.Data.DataColumn("mdd_patid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdd_patid)
            Me.columnmdd_mgrid = New Global.System.Data.DataColumn("mdd_mgrid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmdd_mgrid)
            Me.columnmddBemerkung = New Global.System.Data.DataColumn("mddBemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmddBemerkung)
            Me.columnmzdid = New Global.System.Data.DataColumn("mzdid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmzdid)
            Me.columnmzpZeit = New Global.System.Data.DataColumn("mzpZeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmzpZeit)
            Me.columnperName1 = New Global.System.Data.DataColumn("perName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName1)
            Me.columnperName2 = New Global.System.Data.DataColumn("perName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperName2)
            Me.columnappname = New Global.System.Data.DataColumn("appname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappname)
            Me.columnindname = New Global.System.Data.DataColumn("indname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindname)
            Me.columnmddHinweis = New Global.System.Data.DataColumn("mddHinweis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmddHinweis)
            Me.columnmddid.AllowDBNull = false
            Me.columnmddName.MaxLength = 255
            Me.columnmddGeneric.MaxLength = 255
            Me.columnmzdDosisOld.MaxLength = 255
            Me.columnmzdDosis.MaxLength = 255
            Me.columnmdd_patid.AllowDBNull = false
            Me.columnmdd_mgrid.AllowDBNull = false
            Me.columnmddBemerkung.MaxLength = 4000
            Me.columnmzdid.AllowDBNull = false
            Me.columnmzpZeit.MaxLength = 255
            Me.columnperName1.MaxLength = 1000
            Me.columnperName2.MaxLength = 255
            Me.columnappname.AllowDBNull = false
            Me.columnappname.MaxLength = 255
            Me.columnindname.AllowDBNull = false
            Me.columnindname.MaxLength = 255
            Me.columnmddHinweis.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewviwDauerMedikationRow() As viwDauerMedikationRow
            Return CType(Me.NewRow,viwDauerMedikationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwDauerMedikationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwDauerMedikationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwDauerMedikationRowChangedEvent) Is Nothing) Then
                RaiseEvent viwDauerMedikationRowChanged(Me, New viwDauerMedikationRowChangeEvent(CType(e.Row,viwDauerMedikationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwDauerMedikationRowChangingEvent) Is Nothing) Then
                RaiseEvent viwDauerMedikationRowChanging(Me, New viwDauerMedikationRowChangeEvent(CType(e.Row,viwDauerMedikationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwDauerMedikationRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwDauerMedikationRowDeleted(Me, New viwDauerMedikationRowChangeEvent(CType(e.Row,viwDauerMedikationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viwDauerMedikationRowDeletingEvent) Is Nothing) Then
                RaiseEvent viwDauerMedikationRowDeleting(Me, New viwDauerMedikationRowChangeEvent(CType(e.Row,viwDauerMedikationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveviwDauerMedikationRow(ByVal row As viwDauerMedikationRow)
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
            attribute2.FixedValue = "viwDauerMedikationDataTable"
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
    Partial Public Class viwEinzelfallEvaluation_IDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwEinzelfallEvaluation_IRow)
        
        Private columnpatNummer As Global.System.Data.DataColumn
        
        Private columnvozID As Global.System.Data.DataColumn
        
        Private columngkvName As Global.System.Data.DataColumn
        
        Private columngkvBetriebsNummer As Global.System.Data.DataColumn
        
        Private columnvdgIstHauptdiagnose As Global.System.Data.DataColumn
        
        Private columnvdgNummer As Global.System.Data.DataColumn
        
        Private columnvdgText As Global.System.Data.DataColumn
        
        Private columnvoiIstErstverordnung As Global.System.Data.DataColumn
        
        Private columnvoiDatumBeginn As Global.System.Data.DataColumn
        
        Private columnvozPflegestufeBeginn As Global.System.Data.DataColumn
        
        Private columnvozPflegestufeBeginnBeantragt As Global.System.Data.DataColumn
        
        Private columnvozWunschIstSAPVZiel As Global.System.Data.DataColumn
        
        Private columnvozPatientenWunsch As Global.System.Data.DataColumn
        
        Private columnvoiIstKHArzt As Global.System.Data.DataColumn
        
        Private columnwosBezeichnung As Global.System.Data.DataColumn
        
        Private columnvoz_wosID As Global.System.Data.DataColumn
        
        Private columnvozIstKH As Global.System.Data.DataColumn
        
        Private columnvozPatWunschErfuellt As Global.System.Data.DataColumn
        
        Private columnvozSterbeortNachWunsch As Global.System.Data.DataColumn
        
        Private columngleText As Global.System.Data.DataColumn
        
        Private columnpat_gleid As Global.System.Data.DataColumn
        
        Private columnvoz_pweid As Global.System.Data.DataColumn
        
        Private columnvoi_masid As Global.System.Data.DataColumn
        
        Private columnpatSterbedatum As Global.System.Data.DataColumn
        
        Private columnGeburtsjahr As Global.System.Data.DataColumn
        
        Private columnpatIstWeiblich As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viwEinzelfallEvaluation_I"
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
        Public ReadOnly Property patNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozID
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
        Public ReadOnly Property gkvBetriebsNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngkvBetriebsNummer
            End Get
        End Property
        
    End Class
    
End Class
