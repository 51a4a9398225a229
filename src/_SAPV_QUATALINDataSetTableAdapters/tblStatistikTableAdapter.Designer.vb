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
    Public Class tblStatistikTableAdapter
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
            tableMapping.DataSetTable = "tblStatistik"
            tableMapping.ColumnMappings.Add("staid", "staid")
            tableMapping.ColumnMappings.Add("staJahr", "staJahr")
            tableMapping.ColumnMappings.Add("staArztStellen", "staArztStellen")
            tableMapping.ColumnMappings.Add("staPCPStellen", "staPCPStellen")
            tableMapping.ColumnMappings.Add("staSozialStellen", "staSozialStellen")
            tableMapping.ColumnMappings.Add("staWeitereBerufeStellen", "staWeitereBerufeStellen")
            tableMapping.ColumnMappings.Add("staFortbildungsStunden", "staFortbildungsStunden")
            tableMapping.ColumnMappings.Add("staSupervisionen", "staSupervisionen")
            tableMapping.ColumnMappings.Add("staWeitereLeistungen", "staWeitereLeistungen")
            tableMapping.ColumnMappings.Add("staFortbildungsStundenDurchTeammitglieder", "staFortbildungsStundenDurchTeammitglieder")
            tableMapping.ColumnMappings.Add("staErinnerungsfeierStunden", "staErinnerungsfeierStunden")
            tableMapping.ColumnMappings.Add("staAnzahlZahlungsVerzoegerung", "staAnzahlZahlungsVerzoegerung")
            tableMapping.ColumnMappings.Add("staVerwaltungsstellen", "staVerwaltungsstellen")
            tableMapping.ColumnMappings.Add("staWeitereStundenBesuche", "staWeitereStundenBesuche")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tblStatistik] WHERE (([staid] = @Original_staid) AND ((@IsNull"& _ 
                "_staJahr = 1 AND [staJahr] IS NULL) OR ([staJahr] = @Original_staJahr)) AND ([st"& _ 
                "aArztStellen] = @Original_staArztStellen) AND ([staPCPStellen] = @Original_staPC"& _ 
                "PStellen) AND ([staSozialStellen] = @Original_staSozialStellen) AND ([staWeitere"& _ 
                "BerufeStellen] = @Original_staWeitereBerufeStellen) AND ([staFortbildungsStunden"& _ 
                "] = @Original_staFortbildungsStunden) AND ([staSupervisionen] = @Original_staSup"& _ 
                "ervisionen) AND ([staWeitereLeistungen] = @Original_staWeitereLeistungen) AND (["& _ 
                "staFortbildungsStundenDurchTeammitglieder] = @Original_staFortbildungsStundenDur"& _ 
                "chTeammitglieder) AND ([staErinnerungsfeierStunden] = @Original_staErinnerungsfe"& _ 
                "ierStunden) AND ([staAnzahlZahlungsVerzoegerung] = @Original_staAnzahlZahlungsVe"& _ 
                "rzoegerung) AND ([staVerwaltungsstellen] = @Original_staVerwaltungsstellen) AND "& _ 
                "([staWeitereStundenBesuche] = @Original_staWeitereStundenBesuche))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_staJahr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staJahr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staJahr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staJahr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staArztStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staArztStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staPCPStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staPCPStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staSozialStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staSozialStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staWeitereBerufeStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereBerufeStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staFortbildungsStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStunden", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staSupervisionen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staSupervisionen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staWeitereLeistungen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staWeitereLeistungen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staFortbildungsStundenDurchTeammitglieder", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStundenDurchTeammitglieder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staErinnerungsfeierStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staErinnerungsfeierStunden", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staAnzahlZahlungsVerzoegerung", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staAnzahlZahlungsVerzoegerung", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staVerwaltungsstellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staVerwaltungsstellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staWeitereStundenBesuche", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereStundenBesuche", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tblStatistik] ([staJahr], [staArztStellen], [staPCPStellen], ["& _ 
                "staSozialStellen], [staWeitereBerufeStellen], [staFortbildungsStunden], [staSupe"& _ 
                "rvisionen], [staWeitereLeistungen], [staFortbildungsStundenDurchTeammitglieder],"& _ 
                " [staErinnerungsfeierStunden], [staAnzahlZahlungsVerzoegerung], [staVerwaltungss"& _ 
                "tellen], [staWeitereStundenBesuche]) VALUES (@staJahr, @staArztStellen, @staPCPS"& _ 
                "tellen, @staSozialStellen, @staWeitereBerufeStellen, @staFortbildungsStunden, @s"& _ 
                "taSupervisionen, @staWeitereLeistungen, @staFortbildungsStundenDurchTeammitglied"& _ 
                "er, @staErinnerungsfeierStunden, @staAnzahlZahlungsVerzoegerung, @staVerwaltungs"& _ 
                "stellen, @staWeitereStundenBesuche);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._adapter.InsertCommand.CommandText = (Me._adapter.InsertCommand.CommandText & "SELECT staid, staJahr, staArztStellen, staPCPStellen, staSozialStellen, staW"& _ 
                "eitereBerufeStellen, staFortbildungsStunden, staSupervisionen, staWeitereLeistun"& _ 
                "gen, staFortbildungsStundenDurchTeammitglieder, staErinnerungsfeierStunden, staA"& _ 
                "nzahlZahlungsVerzoegerung, staVerwaltungsstellen, staWeitereStundenBesuche FROM "& _ 
                "tblStatistik WHERE (staid = SCOPE_IDENTITY())")
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staJahr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staJahr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staArztStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staArztStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staPCPStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staPCPStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staSozialStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staSozialStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staWeitereBerufeStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereBerufeStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staFortbildungsStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStunden", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staSupervisionen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staSupervisionen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staWeitereLeistungen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staWeitereLeistungen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staFortbildungsStundenDurchTeammitglieder", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStundenDurchTeammitglieder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staErinnerungsfeierStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staErinnerungsfeierStunden", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staAnzahlZahlungsVerzoegerung", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staAnzahlZahlungsVerzoegerung", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staVerwaltungsstellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staVerwaltungsstellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staWeitereStundenBesuche", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereStundenBesuche", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[tblStatistik] SET [staJahr] = @staJahr, [staArztStellen] = @staArzt"& _ 
                "Stellen, [staPCPStellen] = @staPCPStellen, [staSozialStellen] = @staSozialStelle"& _ 
                "n, [staWeitereBerufeStellen] = @staWeitereBerufeStellen, [staFortbildungsStunden"& _ 
                "] = @staFortbildungsStunden, [staSupervisionen] = @staSupervisionen, [staWeitere"& _ 
                "Leistungen] = @staWeitereLeistungen, [staFortbildungsStundenDurchTeammitglieder]"& _ 
                " = @staFortbildungsStundenDurchTeammitglieder, [staErinnerungsfeierStunden] = @s"& _ 
                "taErinnerungsfeierStunden, [staAnzahlZahlungsVerzoegerung] = @staAnzahlZahlungsV"& _ 
                "erzoegerung, [staVerwaltungsstellen] = @staVerwaltungsstellen, [staWeitereStunde"& _ 
                "nBesuche] = @staWeitereStundenBesuche WHERE (([staid] = @Original_staid) AND ((@"& _ 
                "IsNull_staJahr = 1 AND [staJahr] IS NULL) OR ([staJahr] = @Original_staJahr)) AN"& _ 
                "D ([staArztStellen] = @Original_staArztStellen) AND ([staPCPStellen] = @Original"& _ 
                "_staPCPStellen) AND ([staSozialStellen] = @Original_staSozialStellen) AND ([staWe"& _ 
                "itereBerufeStellen] = @Original_staWeitereBerufeStellen) AND ([staFortbildungsSt"& _ 
                "unden] = @Original_staFortbildungsStunden) AND ([staSupervisionen] = @Original_s"& _ 
                "taSupervisionen) AND ([staWeitereLeistungen] = @Original_staWeitereLeistungen) A"& _ 
                "ND ([staFortbildungsStundenDurchTeammitglieder] = @Original_staFortbildungsStunde"& _ 
                "nDurchTeammitglieder) AND ([staErinnerungsfeierStunden] = @Original_staErinnerun"& _ 
                "gsfeierStunden) AND ([staAnzahlZahlungsVerzoegerung] = @Original_staAnzahlZahlun"& _ 
                "gsVerzoegerung) AND ([staVerwaltungsstellen] = @Original_staVerwaltungsstellen) "& _ 
                "AND ([staWeitereStundenBesuche] = @Original_staWeitereStundenBesuche));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._adapter.UpdateCommand.CommandText = (Me._adapter.UpdateCommand.CommandText & "SELECT staid, staJahr, staArztStellen, staPCPStellen, staSozialStellen, staW"& _ 
                "eitereBerufeStellen, staFortbildungsStunden, staSupervisionen, staWeitereLeistun"& _ 
                "gen, staFortbildungsStundenDurchTeammitglieder, staErinnerungsfeierStunden, staA"& _ 
                "nzahlZahlungsVerzoegerung, staVerwaltungsstellen, staWeitereStundenBesuche FROM "& _ 
                "tblStatistik WHERE (staid = @staid)")
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staJahr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staJahr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staArztStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staArztStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staPCPStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staPCPStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staSozialStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staSozialStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staWeitereBerufeStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereBerufeStellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staFortbildungsStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStunden", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staSupervisionen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staSupervisionen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staWeitereLeistungen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staWeitereLeistungen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staFortbildungsStundenDurchTeammitglieder", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStundenDurchTeammitglieder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staErinnerungsfeierStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staErinnerungsfeierStunden", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staAnzahlZahlungsVerzoegerung", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staAnzahlZahlungsVerzoegerung", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staVerwaltungsstellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staVerwaltungsstellen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staWeitereStundenBesuche", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereStundenBesuche", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_staJahr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staJahr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staJahr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staJahr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staArztStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staArztStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staPCPStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staPCPStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staSozialStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staSozialStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staWeitereBerufeStellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereBerufeStellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staFortbildungsStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStunden", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staSupervisionen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staSupervisionen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staWeitereLeistungen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staWeitereLeistungen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staFortbildungsStundenDurchTeammitglieder", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staFortbildungsStundenDurchTeammitglieder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staErinnerungsfeierStunden", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staErinnerungsfeierStunden", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staAnzahlZahlungsVerzoegerung", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "staAnzahlZahlungsVerzoegerung", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staVerwaltungsstellen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staVerwaltungsstellen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_staWeitereStundenBesuche", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 1, "staWeitereStundenBesuche", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@staid", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "staid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT staid, staJahr, staArztStellen, staPCPStellen, staSozialStellen, staWeiter"& _ 
                "eBerufeStellen, staFortbildungsStunden, staSupervisionen, staWeitereLeistungen, "& _ 
                "staFortbildungsStundenDurchTeammitglieder, staErinnerungsfeierStunden, staAnzahl"& _ 
                "ZahlungsVerzoegerung, staVerwaltungsstellen, staWeitereStundenBesuche FROM dbo.t"& _ 
                "blStatistik"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _SAPV_QUATALINDataSet.tblStatistikDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As _SAPV_QUATALINDataSet.tblStatistikDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As _SAPV_QUATALINDataSet.tblStatistikDataTable = New _SAPV_QUATALINDataSet.tblStatistikDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As _SAPV_QUATALINDataSet.tblStatistikDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As _SAPV_QUATALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblStatistik")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_staid As Integer,  _
                    ByVal Original_staJahr As String,  _
                    ByVal Original_staArztStellen As Decimal,  _
                    ByVal Original_staPCPStellen As Decimal,  _
                    ByVal Original_staSozialStellen As Decimal,  _
                    ByVal Original_staWeitereBerufeStellen As Decimal,  _
                    ByVal Original_staFortbildungsStunden As Decimal,  _
                    ByVal Original_staSupervisionen As Integer,  _
                    ByVal Original_staWeitereLeistungen As Integer,  _
                    ByVal Original_staFortbildungsStundenDurchTeammitglieder As Decimal,  _
                    ByVal Original_staErinnerungsfeierStunden As Decimal,  _
                    ByVal Original_staAnzahlZahlungsVerzoegerung As Integer,  _
                    ByVal Original_staVerwaltungsstellen As Decimal,  _
                    ByVal Original_staWeitereStundenBesuche As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_staid,Integer)
            If (Original_staJahr Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_staJahr,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_staArztStellen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_staPCPStellen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_staSozialStellen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_staWeitereBerufeStellen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_staFortbildungsStunden,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_staSupervisionen,Integer)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_staWeitereLeistungen,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_staFortbildungsStundenDurchTeammitglieder,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_staErinnerungsfeierStunden,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_staAnzahlZahlungsVerzoegerung,Integer)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_staVerwaltungsstellen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_staWeitereStundenBesuche,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal staJahr As String,  _
                    ByVal staArztStellen As Decimal,  _
                    ByVal staPCPStellen As Decimal,  _
                    ByVal staSozialStellen As Decimal,  _
                    ByVal staWeitereBerufeStellen As Decimal,  _
                    ByVal staFortbildungsStunden As Decimal,  _
                    ByVal staSupervisionen As Integer,  _
                    ByVal staWeitereLeistungen As Integer,  _
                    ByVal staFortbildungsStundenDurchTeammitglieder As Decimal,  _
                    ByVal staErinnerungsfeierStunden As Decimal,  _
                    ByVal staAnzahlZahlungsVerzoegerung As Integer,  _
                    ByVal staVerwaltungsstellen As Decimal,  _
                    ByVal staWeitereStundenBesuche As Decimal) As Integer
            If (staJahr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(staJahr,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(staArztStellen,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(staPCPStellen,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(staSozialStellen,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(staWeitereBerufeStellen,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(staFortbildungsStunden,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(staSupervisionen,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(staWeitereLeistungen,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(staFortbildungsStundenDurchTeammitglieder,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(staErinnerungsfeierStunden,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(staAnzahlZahlungsVerzoegerung,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(staVerwaltungsstellen,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(staWeitereStundenBesuche,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal staJahr As String,  _
                    ByVal staArztStellen As Decimal,  _
                    ByVal staPCPStellen As Decimal,  _
                    ByVal staSozialStellen As Decimal,  _
                    ByVal staWeitereBerufeStellen As Decimal,  _
                    ByVal staFortbildungsStunden As Decimal,  _
                    ByVal staSupervisionen As Integer,  _
                    ByVal staWeitereLeistungen As Integer,  _
                    ByVal staFortbildungsStundenDurchTeammitglieder As Decimal,  _
                    ByVal staErinnerungsfeierStunden As Decimal,  _
                    ByVal staAnzahlZahlungsVerzoegerung As Integer,  _
                    ByVal staVerwaltungsstellen As Decimal,  _
                    ByVal staWeitereStundenBesuche As Decimal,  _
                    ByVal Original_staid As Integer,  _
                    ByVal Original_staJahr As String,  _
                    ByVal Original_staArztStellen As Decimal,  _
                    ByVal Original_staPCPStellen As Decimal,  _
                    ByVal Original_staSozialStellen As Decimal,  _
                    ByVal Original_staWeitereBerufeStellen As Decimal,  _
                    ByVal Original_staFortbildungsStunden As Decimal,  _
                    ByVal Original_staSupervisionen As Integer,  _
                    ByVal Original_staWeitereLeistungen As Integer,  _
                    ByVal Original_staFortbildungsStundenDurchTeammitglieder As Decimal,  _
                    ByVal Original_staErinnerungsfeierStunden As Decimal,  _
                    ByVal Original_staAnzahlZahlungsVerzoegerung As Integer,  _
                    ByVal Original_staVerwaltungsstellen As Decimal,  _
                    ByVal Original_staWeitereStundenBesuche As Decimal,  _
                    ByVal staid As Integer) As Integer
            If (staJahr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(staJahr,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(staArztStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(staPCPStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(staSozialStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(staWeitereBerufeStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(staFortbildungsStunden,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(staSupervisionen,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(staWeitereLeistungen,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(staFortbildungsStundenDurchTeammitglieder,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(staErinnerungsfeierStunden,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(staAnzahlZahlungsVerzoegerung,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(staVerwaltungsstellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(staWeitereStundenBesuche,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_staid,Integer)
            If (Original_staJahr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_staJahr,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_staArztStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_staPCPStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_staSozialStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_staWeitereBerufeStellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_staFortbildungsStunden,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_staSupervisionen,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_staWeitereLeistungen,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_staFortbildungsStundenDurchTeammitglieder,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_staErinnerungsfeierStunden,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_staAnzahlZahlungsVerzoegerung,Integer)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_staVerwaltungsstellen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_staWeitereStundenBesuche,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(staid,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal staJahr As String,  _
                    ByVal staArztStellen As Decimal,  _
                    ByVal staPCPStellen As Decimal,  _
                    ByVal staSozialStellen As Decimal,  _
                    ByVal staWeitereBerufeStellen As Decimal,  _
                    ByVal staFortbildungsStunden As Decimal,  _
                    ByVal staSupervisionen As Integer,  _
                    ByVal staWeitereLeistungen As Integer,  _
                    ByVal staFortbildungsStundenDurchTeammitglieder As Decimal,  _
                    ByVal staErinnerungsfeierStunden As Decimal,  _
                    ByVal staAnzahlZahlungsVerzoegerung As Integer,  _
                    ByVal staVerwaltungsstellen As Decimal,  _
                    ByVal staWeitereStundenBesuche As Decimal,  _
                    ByVal Original_staid As Integer,  _
                    ByVal Original_staJahr As String,  _
                    ByVal Original_staArztStellen As Decimal,  _
                    ByVal Original_staPCPStellen As Decimal,  _
                    ByVal Original_staSozialStellen As Decimal,  _
                    ByVal Original_staWeitereBerufeStellen As Decimal,  _
                    ByVal Original_staFortbildungsStunden As Decimal,  _
                    ByVal Original_staSupervisionen As Integer,  _
                    ByVal Original_staWeitereLeistungen As Integer,  _
                    ByVal Original_staFortbildungsStundenDurchTeammitglieder As Decimal,  _
                    ByVal Original_staErinnerungsfeierStunden As Decimal,  _
                    ByVal Original_staAnzahlZahlungsVerzoegerung As Integer,  _
                    ByVal Original_staVerwaltungsstellen As Decimal,  _
                    ByVal Original_staWeitereStundenBesuche As Decimal) As Integer
            Return Me.Update(staJahr, staArztStellen, staPCPStellen, staSozialStellen, staWeitereBerufeStellen, staFortbildungsStunden, staSupervisionen, staWeitereLeistungen, staFortbildungsStundenDurchTeammitglieder, staErinnerungsfeierStunden, staAnzahlZahlungsVerzoegerung, staVerwaltungsstellen, staWeitereStundenBesuche, Original_staid, Original_staJahr, Original_staArztStellen, Original_staPCPStellen, Original_staSozialStellen, Original_staWeitereBerufeStellen, Original_staFortbildungsStunden, Original_staSupervisionen, Original_staWeitereLeistungen, Original_staFortbildungsStundenDurchTeammitglieder, Original_staErinnerungsfeierStunden, Original_staAnzahlZahlungsVerzoegerung, Original_staVerwaltungsstellen, Original_staWeitereStundenBesuche, Original_staid)
        End Function
    End Class
    
End Namespace
