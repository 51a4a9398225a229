Option Strict Off
Option Explicit On

Partial Public Class _SAPV_QUATALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwEinzelfallEvaluation_IDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwEinzelfallEvaluation_IRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vdgIstHauptdiagnoseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdgIstHauptdiagnose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vdgNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdgNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vdgTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdgText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voiIstErstverordnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoiIstErstverordnung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voiDatumBeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoiDatumBeginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozPflegestufeBeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozPflegestufeBeginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozPflegestufeBeginnBeantragtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozPflegestufeBeginnBeantragt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozWunschIstSAPVZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozWunschIstSAPVZiel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozPatientenWunschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozPatientenWunsch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voiIstKHArztColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoiIstKHArzt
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
        Public ReadOnly Property voz_wosIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoz_wosID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozIstKHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozIstKH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozPatWunschErfuelltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozPatWunschErfuellt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vozSterbeortNachWunschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozSterbeortNachWunsch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gleTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngleText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_gleidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_gleid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voz_pweidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoz_pweid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voi_masidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoi_masid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patSterbedatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatSterbedatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeburtsjahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeburtsjahr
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwEinzelfallEvaluation_IRow
            Get
                Return CType(Me.Rows(index),viwEinzelfallEvaluation_IRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwEinzelfallEvaluation_IRowChanging As viwEinzelfallEvaluation_IRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwEinzelfallEvaluation_IRowChanged As viwEinzelfallEvaluation_IRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwEinzelfallEvaluation_IRowDeleting As viwEinzelfallEvaluation_IRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwEinzelfallEvaluation_IRowDeleted As viwEinzelfallEvaluation_IRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwEinzelfallEvaluation_IRow(ByVal row As viwEinzelfallEvaluation_IRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwEinzelfallEvaluation_IRow( _
                    ByVal patNummer As String,  _
                    ByVal vozID As Integer,  _
                    ByVal gkvName As String,  _
                    ByVal gkvBetriebsNummer As String,  _
                    ByVal vdgIstHauptdiagnose As Boolean,  _
                    ByVal vdgNummer As String,  _
                    ByVal vdgText As String,  _
                    ByVal voiIstErstverordnung As Boolean,  _
                    ByVal voiDatumBeginn As Date,  _
                    ByVal vozPflegestufeBeginn As Integer,  _
                    ByVal vozPflegestufeBeginnBeantragt As Boolean,  _
                    ByVal vozWunschIstSAPVZiel As Boolean,  _
                    ByVal vozPatientenWunsch As String,  _
                    ByVal voiIstKHArzt As Boolean,  _
                    ByVal wosBezeichnung As String,  _
                    ByVal voz_wosID As Integer,  _
                    ByVal vozIstKH As Boolean,  _
                    ByVal vozPatWunschErfuellt As Integer,  _
                    ByVal vozSterbeortNachWunsch As Boolean,  _
                    ByVal gleText As String,  _
                    ByVal pat_gleid As Integer,  _
                    ByVal voz_pweid As Integer,  _
                    ByVal voi_masid As Integer,  _
                    ByVal patSterbedatum As Date,  _
                    ByVal Geburtsjahr As Integer,  _
                    ByVal patIstWeiblich As Boolean) As viwEinzelfallEvaluation_IRow
            Dim rowviwEinzelfallEvaluation_IRow As viwEinzelfallEvaluation_IRow = CType(Me.NewRow,viwEinzelfallEvaluation_IRow)
            Dim columnValuesArray() As Object = New Object() {patNummer, vozID, gkvName, gkvBetriebsNummer, vdgIstHauptdiagnose, vdgNummer, vdgText, voiIstErstverordnung, voiDatumBeginn, vozPflegestufeBeginn, vozPflegestufeBeginnBeantragt, vozWunschIstSAPVZiel, vozPatientenWunsch, voiIstKHArzt, wosBezeichnung, voz_wosID, vozIstKH, vozPatWunschErfuellt, vozSterbeortNachWunsch, gleText, pat_gleid, voz_pweid, voi_masid, patSterbedatum, Geburtsjahr, patIstWeiblich}
            rowviwEinzelfallEvaluation_IRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwEinzelfallEvaluation_IRow)
            Return rowviwEinzelfallEvaluation_IRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwEinzelfallEvaluation_IDataTable = CType(MyBase.Clone,viwEinzelfallEvaluation_IDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwEinzelfallEvaluation_IDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpatNummer = MyBase.Columns("patNummer")
            Me.columnvozID = MyBase.Columns("vozID")
            Me.columngkvName = MyBase.Columns("gkvName")
            Me.columngkvBetriebsNummer = MyBase.Columns("gkvBetriebsNummer")
            Me.columnvdgIstHauptdiagnose = MyBase.Columns("vdgIstHauptdiagnose")
            Me.columnvdgNummer = MyBase.Columns("vdgNummer")
            Me.columnvdgText = MyBase.Columns("vdgText")
            Me.columnvoiIstErstverordnung = MyBase.Columns("voiIstErstverordnung")
            Me.columnvoiDatumBeginn = MyBase.Columns("voiDatumBeginn")
            Me.columnvozPflegestufeBeginn = MyBase.Columns("vozPflegestufeBeginn")
            Me.columnvozPflegestufeBeginnBeantragt = MyBase.Columns("vozPflegestufeBeginnBeantragt")
            Me.columnvozWunschIstSAPVZiel = MyBase.Columns("vozWunschIstSAPVZiel")
            Me.columnvozPatientenWunsch = MyBase.Columns("vozPatientenWunsch")
            Me.columnvoiIstKHArzt = MyBase.Columns("voiIstKHArzt")
            Me.columnwosBezeichnung = MyBase.Columns("wosBezeichnung")
            Me.columnvoz_wosID = MyBase.Columns("voz_wosID")
            Me.columnvozIstKH = MyBase.Columns("vozIstKH")
            Me.columnvozPatWunschErfuellt = MyBase.Columns("vozPatWunschErfuellt")
            Me.columnvozSterbeortNachWunsch = MyBase.Columns("vozSterbeortNachWunsch")
            Me.columngleText = MyBase.Columns("gleText")
            Me.columnpat_gleid = MyBase.Columns("pat_gleid")
            Me.columnvoz_pweid = MyBase.Columns("voz_pweid")
            Me.columnvoi_masid = MyBase.Columns("voi_masid")
            Me.columnpatSterbedatum = MyBase.Columns("patSterbedatum")
            Me.columnGeburtsjahr = MyBase.Columns("Geburtsjahr")
            Me.columnpatIstWeiblich = MyBase.Columns("patIstWeiblich")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpatNummer = New Global.System.Data.DataColumn("patNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatNummer)
            Me.columnvozID = New Global.System.Data.DataColumn("vozID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozID)
            Me.columngkvName = New Global.System.Data.DataColumn("gkvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvName)
            Me.columngkvBetriebsNummer = New Global.System.Data.DataColumn("gkvBetriebsNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngkvBetriebsNummer)
            Me.columnvdgIstHauptdiagnose = New Global.System.Data.DataColumn("vdgIstHauptdiagnose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdgIstHauptdiagnose)
            Me.columnvdgNummer = New Global.System.Data.DataColumn("vdgNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdgNummer)
            Me.columnvdgText = New Global.System.Data.DataColumn("vdgText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdgText)
            Me.columnvoiIstErstverordnung = New Global.System.Data.DataColumn("voiIstErstverordnung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoiIstErstverordnung)
            Me.columnvoiDatumBeginn = New Global.System.Data.DataColumn("voiDatumBeginn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoiDatumBeginn)
            Me.columnvozPflegestufeBeginn = New Global.System.Data.DataColumn("vozPflegestufeBeginn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozPflegestufeBeginn)
            Me.columnvozPflegestufeBeginnBeantragt = New Global.System.Data.DataColumn("vozPflegestufeBeginnBeantragt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozPflegestufeBeginnBeantragt)
            Me.columnvozWunschIstSAPVZiel = New Global.System.Data.DataColumn("vozWunschIstSAPVZiel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozWunschIstSAPVZiel)
            Me.columnvozPatientenWunsch = New Global.System.Data.DataColumn("vozPatientenWunsch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozPatientenWunsch)
            Me.columnvoiIstKHArzt = New Global.System.Data.DataColumn("voiIstKHArzt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoiIstKHArzt)
            Me.columnwosBezeichnung = New Global.System.Data.DataColumn("wosBezeichnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwosBezeichnung)
            Me.columnvoz_wosID = New Global.System.Data.DataColumn("voz_wosID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoz_wosID)
            Me.columnvozIstKH = New Global.System.Data.DataColumn("vozIstKH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozIstKH)
            Me.columnvozPatWunschErfuellt = New Global.System.Data.DataColumn("vozPatWunschErfuellt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozPatWunschErfuellt)
            Me.columnvozSterbeortNachWunsch = New Global.System.Data.DataColumn("vozSterbeortNachWunsch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozSterbeortNachWunsch)
            Me.columngleText = New Global.System.Data.DataColumn("gleText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngleText)
            Me.columnpat_gleid = New Global.System.Data.DataColumn("pat_gleid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_gleid)
            Me.columnvoz_pweid = New Global.System.Data.DataColumn("voz_pweid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoz_pweid)
            Me.columnvoi_masid = New Global.System.Data.DataColumn("voi_masid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoi_masid)
            Me.columnpatSterbedatum = New Global.System.Data.DataColumn("patSterbedatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatSterbedatum)
            Me.columnGeburtsjahr = New Global.System.Data.DataColumn("Geburtsjahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsjahr)
            Me.columnpatIstWeiblich = New Global.System.Data.DataColumn("patIstWeiblich", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatIstWeiblich)
            Me.columnpatNummer.AllowDBNull = false
            Me.columnpatNummer.DefaultValue = CType("""""",String)
            Me.columnpatNummer.MaxLength = 50
            Me.columnvozID.AllowDBNull = false
            Me.columngkvName.MaxLength = 255
            Me.columngkvBetriebsNummer.MaxLength = 50
            Me.columnvdgNummer.MaxLength = 50
            Me.columnvdgText.MaxLength = 1000
            Me.columnvoiDatumBeginn.AllowDBNull = false
            Me.columnvozPatientenWunsch.MaxLength = 1000
            Me.columnwosBezeichnung.AllowDBNull = false
            Me.columnwosBezeichnung.MaxLength = 255
            Me.columngleText.MaxLength = 255
            Me.columnGeburtsjahr.ReadOnly = true
            Me.columnpatIstWeiblich.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewviwEinzelfallEvaluation_IRow() As viwEinzelfallEvaluation_IRow
            Return CType(Me.NewRow,viwEinzelfallEvaluation_IRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viwEinzelfallEvaluation_IRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viwEinzelfallEvaluation_IRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viwEinzelfallEvaluation_IRowChangedEvent) Is Nothing) Then
                RaiseEvent viwEinzelfallEvaluation_IRowChanged(Me, New viwEinzelfallEvaluation_IRowChangeEvent(CType(e.Row,viwEinzelfallEvaluation_IRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viwEinzelfallEvaluation_IRowChangingEvent) Is Nothing) Then
                RaiseEvent viwEinzelfallEvaluation_IRowChanging(Me, New viwEinzelfallEvaluation_IRowChangeEvent(CType(e.Row,viwEinzelfallEvaluation_IRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viwEinzelfallEvaluation_IRowDeletedEvent) Is Nothing) Then
                RaiseEvent viwEinzelfallEvaluation_IRowDeleted(Me, New viwEinzelfallEvaluation_IRowChangeEvent(CType(e.Row,viwEinzelfallEvaluation_IRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
