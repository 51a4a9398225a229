' Added in the style of the generated TableAdapters beside it: only the members that
' the forms, reports and TableAdapterManager use.
Option Strict Off
Option Explicit On

Namespace _SAPV_QUATALINDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class viwEinzelfallEvaluation_ITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "viwEinzelfallEvaluation_I"
            tableMapping.ColumnMappings.Add("patNummer", "patNummer")
            tableMapping.ColumnMappings.Add("vozID", "vozID")
            tableMapping.ColumnMappings.Add("gkvName", "gkvName")
            tableMapping.ColumnMappings.Add("gkvBetriebsNummer", "gkvBetriebsNummer")
            tableMapping.ColumnMappings.Add("vdgIstHauptdiagnose", "vdgIstHauptdiagnose")
            tableMapping.ColumnMappings.Add("vdgNummer", "vdgNummer")
            tableMapping.ColumnMappings.Add("vdgText", "vdgText")
            tableMapping.ColumnMappings.Add("voiIstErstverordnung", "voiIstErstverordnung")
            tableMapping.ColumnMappings.Add("voiDatumBeginn", "voiDatumBeginn")
            tableMapping.ColumnMappings.Add("vozPflegestufeBeginn", "vozPflegestufeBeginn")
            tableMapping.ColumnMappings.Add("vozPflegestufeBeginnBeantragt", "vozPflegestufeBeginnBeantragt")
            tableMapping.ColumnMappings.Add("vozWunschIstSAPVZiel", "vozWunschIstSAPVZiel")
            tableMapping.ColumnMappings.Add("vozPatientenWunsch", "vozPatientenWunsch")
            tableMapping.ColumnMappings.Add("voiIstKHArzt", "voiIstKHArzt")
            tableMapping.ColumnMappings.Add("wosBezeichnung", "wosBezeichnung")
            tableMapping.ColumnMappings.Add("voz_wosID", "voz_wosID")
            tableMapping.ColumnMappings.Add("vozIstKH", "vozIstKH")
            tableMapping.ColumnMappings.Add("vozPatWunschErfuellt", "vozPatWunschErfuellt")
            tableMapping.ColumnMappings.Add("vozSterbeortNachWunsch", "vozSterbeortNachWunsch")
            tableMapping.ColumnMappings.Add("gleText", "gleText")
            tableMapping.ColumnMappings.Add("pat_gleid", "pat_gleid")
            tableMapping.ColumnMappings.Add("voz_pweid", "voz_pweid")
            tableMapping.ColumnMappings.Add("voi_masid", "voi_masid")
            tableMapping.ColumnMappings.Add("patSterbedatum", "patSterbedatum")
            tableMapping.ColumnMappings.Add("Geburtsjahr", "Geburtsjahr")
            tableMapping.ColumnMappings.Add("patIstWeiblich", "patIstWeiblich")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.dradedor.My.MySettings.Default.pallicareConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT patNummer, vozID, gkvName, gkvBetriebsNummer, vdgIstHauptdiagnose, vdgNummer, vdgText, voiIstErstverordnung, voiDatumBeginn, vozPflegestufeBeginn, vozPflegestufeBeginnBeantragt, vozWunschIstSAPVZiel, vozPatientenWunsch, voiIstKHArzt, wosBezeichnung, voz_wosID, vozIstKH, vozPatWunschErfuellt, vozSterbeortNachWunsch, gleText, pat_gleid, voz_pweid, voi_masid, patSterbedatum, Geburtsjahr, patIstWeiblich FROM viwEinzelfallEvaluation_I WHERE (vozID = @vozid)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vozid", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "vozID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As _SAPV_QUATALINDataSet.viwEinzelfallEvaluation_IDataTable, ByVal vozid As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(vozid,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData(ByVal vozid As Integer) As _SAPV_QUATALINDataSet.viwEinzelfallEvaluation_IDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(vozid,Integer)
            Dim dataTable As _SAPV_QUATALINDataSet.viwEinzelfallEvaluation_IDataTable = New _SAPV_QUATALINDataSet.viwEinzelfallEvaluation_IDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
