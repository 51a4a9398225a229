Option Strict Off
Option Explicit On

Namespace _SAPV_QUATALINDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class viwLeistungslisteDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "viwLeistungslisteDetail"
            tableMapping.ColumnMappings.Add("patid", "patid")
            tableMapping.ColumnMappings.Add("patNummer", "patNummer")
            tableMapping.ColumnMappings.Add("patIstWeiblich", "patIstWeiblich")
            tableMapping.ColumnMappings.Add("patGeburtstag", "patGeburtstag")
            tableMapping.ColumnMappings.Add("patErstkontakt", "patErstkontakt")
            tableMapping.ColumnMappings.Add("pataktiv", "pataktiv")
            tableMapping.ColumnMappings.Add("patVersichertennummer", "patVersichertennummer")
            tableMapping.ColumnMappings.Add("KV", "KV")
            tableMapping.ColumnMappings.Add("PatientZuname", "PatientZuname")
            tableMapping.ColumnMappings.Add("PatientVorname", "PatientVorname")
            tableMapping.ColumnMappings.Add("PatientStrasse", "PatientStrasse")
            tableMapping.ColumnMappings.Add("PatientPLZ", "PatientPLZ")
            tableMapping.ColumnMappings.Add("PatientOrt", "PatientOrt")
            tableMapping.ColumnMappings.Add("vlfDatumVon", "vlfDatumVon")
            tableMapping.ColumnMappings.Add("vlfDatumBis", "vlfDatumBis")
            tableMapping.ColumnMappings.Add("vlfZeitPatient", "vlfZeitPatient")
            tableMapping.ColumnMappings.Add("vlfZeitAngehoerige", "vlfZeitAngehoerige")
            tableMapping.ColumnMappings.Add("vlfZeitSystemisch", "vlfZeitSystemisch")
            tableMapping.ColumnMappings.Add("vlfBeschreibung", "vlfBeschreibung")
            tableMapping.ColumnMappings.Add("vlfFahrtZeit", "vlfFahrtZeit")
            tableMapping.ColumnMappings.Add("vlfKilometer", "vlfKilometer")
            tableMapping.ColumnMappings.Add("vlfHausbesuch", "vlfHausbesuch")
            tableMapping.ColumnMappings.Add("PatientTitel", "PatientTitel")
            tableMapping.ColumnMappings.Add("MitarbeiterTitel", "MitarbeiterTitel")
            tableMapping.ColumnMappings.Add("MitarbeiterZuname", "MitarbeiterZuname")
            tableMapping.ColumnMappings.Add("MitarbeiterVorname", "MitarbeiterVorname")
            tableMapping.ColumnMappings.Add("lsttext", "lsttext")
            tableMapping.ColumnMappings.Add("vlfIstRufBereitschaft", "vlfIstRufBereitschaft")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.pallicareConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT patid, patNummer, patIstWeiblich, patGeburtstag, patErstkontakt, pataktiv, "& _ 
                "patVersichertennummer, KV, PatientZuname, PatientVorname, PatientStrasse, Patie"& _ 
                "ntPLZ, PatientOrt, vlfDatumVon, vlfDatumBis, vlfZeitPatient, vlfZeitAngehoerige,"& _ 
                " vlfZeitSystemisch, vlfBeschreibung, vlfFahrtZeit, vlfKilometer, vlfHausbesuch, "& _ 
                "PatientTitel, MitarbeiterTitel, MitarbeiterZuname, MitarbeiterVorname, lsttext, "& _ 
                "vlfIstRufBereitschaft FROM dbo.viwLeistungslisteDetail where patid=@patid and vl"& _ 
                "fDatumVon >= @DatumVon and vlfDatumBis <= @DatumBis"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patid", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "patid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DatumVon", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vlfDatumVon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DatumBis", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vlfDatumBis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _SAPV_QUATALINDataSet.viwLeistungslisteDetailDataTable, ByVal patid As Integer, ByVal DatumVon As Global.System.Nullable(Of Date), ByVal DatumBis As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(patid,Integer)
            If (DatumVon.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DatumVon.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DatumBis.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DatumBis.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal patid As Integer, ByVal DatumVon As Global.System.Nullable(Of Date), ByVal DatumBis As Global.System.Nullable(Of Date)) As _SAPV_QUATALINDataSet.viwLeistungslisteDetailDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(patid,Integer)
            If (DatumVon.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DatumVon.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DatumBis.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DatumBis.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As _SAPV_QUATALINDataSet.viwLeistungslisteDetailDataTable = New _SAPV_QUATALINDataSet.viwLeistungslisteDetailDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class viwLeistungslisteDetailRufbereitschaftTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "viwLeistungslisteDetailRufbereitschaft"
            tableMapping.ColumnMappings.Add("patid", "patid")
            tableMapping.ColumnMappings.Add("patNummer", "patNummer")
            tableMapping.ColumnMappings.Add("patIstWeiblich", "patIstWeiblich")
            tableMapping.ColumnMappings.Add("patGeburtstag", "patGeburtstag")
            tableMapping.ColumnMappings.Add("patErstkontakt", "patErstkontakt")
            tableMapping.ColumnMappings.Add("pataktiv", "pataktiv")
            tableMapping.ColumnMappings.Add("patVersichertennummer", "patVersichertennummer")
            tableMapping.ColumnMappings.Add("KV", "KV")
            tableMapping.ColumnMappings.Add("PatientZuname", "PatientZuname")
            tableMapping.ColumnMappings.Add("PatientVorname", "PatientVorname")
            tableMapping.ColumnMappings.Add("PatientStrasse", "PatientStrasse")
            tableMapping.ColumnMappings.Add("PatientPLZ", "PatientPLZ")
            tableMapping.ColumnMappings.Add("PatientOrt", "PatientOrt")
            tableMapping.ColumnMappings.Add("vlfDatumVon", "vlfDatumVon")
            tableMapping.ColumnMappings.Add("vlfDatumBis", "vlfDatumBis")
            tableMapping.ColumnMappings.Add("vlfZeitPatient", "vlfZeitPatient")
            tableMapping.ColumnMappings.Add("vlfZeitAngehoerige", "vlfZeitAngehoerige")
            tableMapping.ColumnMappings.Add("vlfZeitSystemisch", "vlfZeitSystemisch")
            tableMapping.ColumnMappings.Add("vlfBeschreibung", "vlfBeschreibung")
            tableMapping.ColumnMappings.Add("vlfFahrtZeit", "vlfFahrtZeit")
            tableMapping.ColumnMappings.Add("vlfKilometer", "vlfKilometer")
            tableMapping.ColumnMappings.Add("vlfHausbesuch", "vlfHausbesuch")
            tableMapping.ColumnMappings.Add("PatientTitel", "PatientTitel")
            tableMapping.ColumnMappings.Add("MitarbeiterTitel", "MitarbeiterTitel")
            tableMapping.ColumnMappings.Add("MitarbeiterZuname", "MitarbeiterZuname")
            tableMapping.ColumnMappings.Add("MitarbeiterVorname", "MitarbeiterVorname")
            tableMapping.ColumnMappings.Add("lsttext", "lsttext")
            tableMapping.ColumnMappings.Add("vlfIstRufBereitschaft", "vlfIstRufBereitschaft")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.pallicareConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT patid, patNummer, patIstWeiblich, patGeburtstag, patErstkontakt, pataktiv, "& _ 
                "patVersichertennummer, KV, PatientZuname, PatientVorname, PatientStrasse, Patie"& _ 
                "ntPLZ, PatientOrt, vlfDatumVon, vlfDatumBis, vlfZeitPatient, vlfZeitAngehoerige,"& _ 
                " vlfZeitSystemisch, vlfBeschreibung, vlfFahrtZeit, vlfKilometer, vlfHausbesuch, "& _ 
                "PatientTitel, MitarbeiterTitel, MitarbeiterZuname, MitarbeiterVorname, lsttext, "& _ 
                "vlfIstRufBereitschaft FROM dbo.viwLeistungslisteDetail where patid=@patid and vl"& _ 
                "fIstRufBereitschaft = 1 and vlfDatumVon >= @DatumVon and vlfDatumBis <= @DatumBi"& _ 
                "s"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patid", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "patid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DatumVon", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vlfDatumVon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DatumBis", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vlfDatumBis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _SAPV_QUATALINDataSet.viwLeistungslisteDetailRufbereitschaftDataTable, ByVal patid As Integer, ByVal DatumVon As Global.System.Nullable(Of Date), ByVal DatumBis As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(patid,Integer)
            If (DatumVon.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DatumVon.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DatumBis.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DatumBis.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal patid As Integer, ByVal DatumVon As Global.System.Nullable(Of Date), ByVal DatumBis As Global.System.Nullable(Of Date)) As _SAPV_QUATALINDataSet.viwLeistungslisteDetailRufbereitschaftDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(patid,Integer)
            If (DatumVon.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DatumVon.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DatumBis.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DatumBis.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As _SAPV_QUATALINDataSet.viwLeistungslisteDetailRufbereitschaftDataTable = New _SAPV_QUATALINDataSet.viwLeistungslisteDetailRufbereitschaftDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
