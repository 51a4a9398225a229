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
    Partial Public Class viwPatientenTableAdapter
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
            tableMapping.DataSetTable = "viwPatienten"
            tableMapping.ColumnMappings.Add("patid", "patid")
            tableMapping.ColumnMappings.Add("patNummer", "patNummer")
            tableMapping.ColumnMappings.Add("perName1", "perName1")
            tableMapping.ColumnMappings.Add("perName2", "perName2")
            tableMapping.ColumnMappings.Add("kstStatus", "kstStatus")
            tableMapping.ColumnMappings.Add("titname", "titname")
            tableMapping.ColumnMappings.Add("gkvName", "gkvName")
            tableMapping.ColumnMappings.Add("patIstWeiblich", "patIstWeiblich")
            tableMapping.ColumnMappings.Add("patGeburtstag", "patGeburtstag")
            tableMapping.ColumnMappings.Add("patVersichertennummer", "patVersichertennummer")
            tableMapping.ColumnMappings.Add("patBemDeckblatt", "patBemDeckblatt")
            tableMapping.ColumnMappings.Add("perort", "perort")
            tableMapping.ColumnMappings.Add("perstr", "perstr")
            tableMapping.ColumnMappings.Add("perplz", "perplz")
            tableMapping.ColumnMappings.Add("pataktiv", "pataktiv")
            tableMapping.ColumnMappings.Add("gkvBetriebsNummer", "gkvBetriebsNummer")
            tableMapping.ColumnMappings.Add("patZuzahlungsBefreit", "patZuzahlungsBefreit")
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
            Me._commandCollection(0).CommandText = "SELECT patid, patNummer, perName1, perName2, kstStatus, titname, gkvName, patIstWeiblich, patGeburtstag, patVersichertennummer, patBemDeckblatt, perort, perstr, perplz, pataktiv, gkvBetriebsNummer, patZuzahlungsBefreit FROM viwPatienten WHERE (patid = @patid)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patid", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "patid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As _SAPV_QUATALINDataSet.viwPatientenDataTable, ByVal patid As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(patid,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData(ByVal patid As Integer) As _SAPV_QUATALINDataSet.viwPatientenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(patid,Integer)
            Dim dataTable As _SAPV_QUATALINDataSet.viwPatientenDataTable = New _SAPV_QUATALINDataSet.viwPatientenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
