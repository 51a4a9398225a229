Option Strict Off
Option Explicit On

Namespace _SAPV_QUATALINDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _tblParameterTableAdapter As tblParameterTableAdapter
        
        Private _tblWohnsituationenTableAdapter As tblWohnsituationenTableAdapter
        
        Private _tblKrankenkassenTableAdapter As tblKrankenkassenTableAdapter
        
        Private _tblKassenStatusTableAdapter As tblKassenStatusTableAdapter
        
        Private _tblBetreuungsnetzTableAdapter As tblBetreuungsnetzTableAdapter
        
        Private _tblArbeitsbereicheTableAdapter As tblArbeitsbereicheTableAdapter
        
        Private _tblicddiagnosenTableAdapter As tblicddiagnosenTableAdapter
        
        Private _tblAngehoerigenBeziehungTableAdapter As tblAngehoerigenBeziehungTableAdapter
        
        Private _tblApplikationenTableAdapter As tblApplikationenTableAdapter
        
        Private _tblIndikationenTableAdapter As tblIndikationenTableAdapter
        
        Private _tblSterbeortTableAdapter As tblSterbeortTableAdapter
        
        Private _icd10_2010TableAdapter As icd10_2010TableAdapter
        
        Private _tblKrisenTableAdapter As tblKrisenTableAdapter
        
        Private _tblkommunikationTableAdapter As tblkommunikationTableAdapter
        
        Private _tblStatistikTableAdapter As tblStatistikTableAdapter
        
        Private _tblVerordnendeInstantenTableAdapter As tblVerordnendeInstantenTableAdapter
        
        Private _tblDauermedikationVerlaufTableAdapter As tblDauermedikationVerlaufTableAdapter
        
        Private _tblReligionenTableAdapter As tblReligionenTableAdapter
        
        Private _tbllaenderTableAdapter As tbllaenderTableAdapter
        
        Private _tblZugangsartenTableAdapter As tblZugangsartenTableAdapter
        
        Private _tblleistungenTableAdapter As tblleistungenTableAdapter
        
        Private _tblEinheitenTableAdapter As tblEinheitenTableAdapter
        
        Private _tblRoteListeLightTableAdapter As tblRoteListeLightTableAdapter
        
        Private _tblErnährungsZugängeTableAdapter As tblErnährungsZugängeTableAdapter
        
        Private _tblBeatmungsgeräteTableAdapter As tblBeatmungsgeräteTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblParameterTableAdapter() As tblParameterTableAdapter
            Get
                Return Me._tblParameterTableAdapter
            End Get
            Set
                Me._tblParameterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblWohnsituationenTableAdapter() As tblWohnsituationenTableAdapter
            Get
                Return Me._tblWohnsituationenTableAdapter
            End Get
            Set
                Me._tblWohnsituationenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblKrankenkassenTableAdapter() As tblKrankenkassenTableAdapter
            Get
                Return Me._tblKrankenkassenTableAdapter
            End Get
            Set
                Me._tblKrankenkassenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblKassenStatusTableAdapter() As tblKassenStatusTableAdapter
            Get
                Return Me._tblKassenStatusTableAdapter
            End Get
            Set
                Me._tblKassenStatusTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblBetreuungsnetzTableAdapter() As tblBetreuungsnetzTableAdapter
            Get
                Return Me._tblBetreuungsnetzTableAdapter
            End Get
            Set
                Me._tblBetreuungsnetzTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblArbeitsbereicheTableAdapter() As tblArbeitsbereicheTableAdapter
            Get
                Return Me._tblArbeitsbereicheTableAdapter
            End Get
            Set
                Me._tblArbeitsbereicheTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblicddiagnosenTableAdapter() As tblicddiagnosenTableAdapter
            Get
                Return Me._tblicddiagnosenTableAdapter
            End Get
            Set
                Me._tblicddiagnosenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblAngehoerigenBeziehungTableAdapter() As tblAngehoerigenBeziehungTableAdapter
            Get
                Return Me._tblAngehoerigenBeziehungTableAdapter
            End Get
            Set
                Me._tblAngehoerigenBeziehungTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblApplikationenTableAdapter() As tblApplikationenTableAdapter
            Get
                Return Me._tblApplikationenTableAdapter
            End Get
            Set
                Me._tblApplikationenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblIndikationenTableAdapter() As tblIndikationenTableAdapter
            Get
                Return Me._tblIndikationenTableAdapter
            End Get
            Set
                Me._tblIndikationenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblSterbeortTableAdapter() As tblSterbeortTableAdapter
            Get
                Return Me._tblSterbeortTableAdapter
            End Get
            Set
                Me._tblSterbeortTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property icd10_2010TableAdapter() As icd10_2010TableAdapter
            Get
                Return Me._icd10_2010TableAdapter
            End Get
            Set
                Me._icd10_2010TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblKrisenTableAdapter() As tblKrisenTableAdapter
            Get
                Return Me._tblKrisenTableAdapter
            End Get
            Set
                Me._tblKrisenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblkommunikationTableAdapter() As tblkommunikationTableAdapter
            Get
                Return Me._tblkommunikationTableAdapter
            End Get
            Set
                Me._tblkommunikationTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblStatistikTableAdapter() As tblStatistikTableAdapter
            Get
                Return Me._tblStatistikTableAdapter
            End Get
            Set
                Me._tblStatistikTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblVerordnendeInstantenTableAdapter() As tblVerordnendeInstantenTableAdapter
            Get
                Return Me._tblVerordnendeInstantenTableAdapter
            End Get
            Set
                Me._tblVerordnendeInstantenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblDauermedikationVerlaufTableAdapter() As tblDauermedikationVerlaufTableAdapter
            Get
                Return Me._tblDauermedikationVerlaufTableAdapter
            End Get
            Set
                Me._tblDauermedikationVerlaufTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblReligionenTableAdapter() As tblReligionenTableAdapter
            Get
                Return Me._tblReligionenTableAdapter
            End Get
            Set
                Me._tblReligionenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tbllaenderTableAdapter() As tbllaenderTableAdapter
            Get
                Return Me._tbllaenderTableAdapter
            End Get
            Set
                Me._tbllaenderTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblZugangsartenTableAdapter() As tblZugangsartenTableAdapter
            Get
                Return Me._tblZugangsartenTableAdapter
            End Get
            Set
                Me._tblZugangsartenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblleistungenTableAdapter() As tblleistungenTableAdapter
            Get
                Return Me._tblleistungenTableAdapter
            End Get
            Set
                Me._tblleistungenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblEinheitenTableAdapter() As tblEinheitenTableAdapter
            Get
                Return Me._tblEinheitenTableAdapter
            End Get
            Set
                Me._tblEinheitenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblRoteListeLightTableAdapter() As tblRoteListeLightTableAdapter
            Get
                Return Me._tblRoteListeLightTableAdapter
            End Get
            Set
                Me._tblRoteListeLightTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblErnährungsZugängeTableAdapter() As tblErnährungsZugängeTableAdapter
            Get
                Return Me._tblErnährungsZugängeTableAdapter
            End Get
            Set
                Me._tblErnährungsZugängeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mic"& _ 
            "rosoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11"& _ 
            "d50a3a","System.Drawing.Design.UITypeEditor")>  _
        Public Property tblBeatmungsgeräteTableAdapter() As tblBeatmungsgeräteTableAdapter
            Get
                Return Me._tblBeatmungsgeräteTableAdapter
            End Get
            Set
                Me._tblBeatmungsgeräteTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._tblParameterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblParameterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblParameterTableAdapter.Connection
                End If
                If ((Not (Me._tblWohnsituationenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblWohnsituationenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblWohnsituationenTableAdapter.Connection
                End If
                If ((Not (Me._tblKrankenkassenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblKrankenkassenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblKrankenkassenTableAdapter.Connection
                End If
                If ((Not (Me._tblKassenStatusTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblKassenStatusTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblKassenStatusTableAdapter.Connection
                End If
                If ((Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblBetreuungsnetzTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblBetreuungsnetzTableAdapter.Connection
                End If
                If ((Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblArbeitsbereicheTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblArbeitsbereicheTableAdapter.Connection
                End If
                If ((Not (Me._tblicddiagnosenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblicddiagnosenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblicddiagnosenTableAdapter.Connection
                End If
                If ((Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblAngehoerigenBeziehungTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblAngehoerigenBeziehungTableAdapter.Connection
                End If
                If ((Not (Me._tblApplikationenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblApplikationenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblApplikationenTableAdapter.Connection
                End If
                If ((Not (Me._tblIndikationenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblIndikationenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblIndikationenTableAdapter.Connection
                End If
                If ((Not (Me._tblSterbeortTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblSterbeortTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblSterbeortTableAdapter.Connection
                End If
                If ((Not (Me._icd10_2010TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._icd10_2010TableAdapter.Connection) Is Nothing)) Then
                    Return Me._icd10_2010TableAdapter.Connection
                End If
                If ((Not (Me._tblKrisenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblKrisenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblKrisenTableAdapter.Connection
                End If
                If ((Not (Me._tblkommunikationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblkommunikationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblkommunikationTableAdapter.Connection
                End If
                If ((Not (Me._tblStatistikTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblStatistikTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblStatistikTableAdapter.Connection
                End If
                If ((Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblVerordnendeInstantenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblVerordnendeInstantenTableAdapter.Connection
                End If
                If ((Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblDauermedikationVerlaufTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblDauermedikationVerlaufTableAdapter.Connection
                End If
                If ((Not (Me._tblReligionenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblReligionenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblReligionenTableAdapter.Connection
                End If
                If ((Not (Me._tbllaenderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tbllaenderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tbllaenderTableAdapter.Connection
                End If
                If ((Not (Me._tblZugangsartenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblZugangsartenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblZugangsartenTableAdapter.Connection
                End If
                If ((Not (Me._tblleistungenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblleistungenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblleistungenTableAdapter.Connection
                End If
                If ((Not (Me._tblEinheitenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblEinheitenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblEinheitenTableAdapter.Connection
                End If
                If ((Not (Me._tblRoteListeLightTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblRoteListeLightTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblRoteListeLightTableAdapter.Connection
                End If
                If ((Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblErnährungsZugängeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblErnährungsZugängeTableAdapter.Connection
                End If
                If ((Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblBeatmungsgeräteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblBeatmungsgeräteTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._tblParameterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblWohnsituationenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblKrankenkassenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblKassenStatusTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblicddiagnosenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblApplikationenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblIndikationenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblSterbeortTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._icd10_2010TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblKrisenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblkommunikationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblStatistikTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblReligionenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tbllaenderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblZugangsartenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblleistungenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblEinheitenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblRoteListeLightTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As _SAPV_QUATALINDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tblApplikationenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblApplikationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblApplikationenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblArbeitsbereiche.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblArbeitsbereicheTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblIndikationenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblIndikationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblIndikationenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblEinheitenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblEinheiten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblEinheitenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblVerordnendeInstanten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblVerordnendeInstantenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblStatistikTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblStatistik.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblStatistikTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblDauermedikationVerlauf.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblDauermedikationVerlaufTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblleistungenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblleistungen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblleistungenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblZugangsartenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblZugangsarten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblZugangsartenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblRoteListeLightTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblRoteListeLight.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblRoteListeLightTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblBeatmungsgeräte.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblBeatmungsgeräteTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblErnährungsZugänge.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblErnährungsZugängeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblReligionenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblReligionen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblReligionenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tbllaenderTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tbllaender.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tbllaenderTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblSterbeortTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblSterbeort.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblSterbeortTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblAngehoerigenBeziehung.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblAngehoerigenBeziehungTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._icd10_2010TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.icd10_2010.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._icd10_2010TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblicddiagnosenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblicddiagnosen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblicddiagnosenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblWohnsituationenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblWohnsituationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblWohnsituationenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblParameterTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblParameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblParameterTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblKrankenkassenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblKrankenkassen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblKrankenkassenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblBetreuungsnetz.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblBetreuungsnetzTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblKassenStatusTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblKassenStatus.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblKassenStatusTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblkommunikationTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblkommunikation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblkommunikationTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tblKrisenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tblKrisen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblKrisenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As _SAPV_QUATALINDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tblApplikationenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblApplikationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblApplikationenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblArbeitsbereiche.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblArbeitsbereicheTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblIndikationenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblIndikationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblIndikationenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblEinheitenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblEinheiten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblEinheitenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblVerordnendeInstanten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblVerordnendeInstantenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblStatistikTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblStatistik.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblStatistikTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblDauermedikationVerlauf.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblDauermedikationVerlaufTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblleistungenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblleistungen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblleistungenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblZugangsartenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblZugangsarten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblZugangsartenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblRoteListeLightTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblRoteListeLight.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblRoteListeLightTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblBeatmungsgeräte.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblBeatmungsgeräteTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblErnährungsZugänge.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblErnährungsZugängeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblReligionenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblReligionen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblReligionenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tbllaenderTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tbllaender.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tbllaenderTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblSterbeortTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblSterbeort.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblSterbeortTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblAngehoerigenBeziehung.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblAngehoerigenBeziehungTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._icd10_2010TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.icd10_2010.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._icd10_2010TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblicddiagnosenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblicddiagnosen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblicddiagnosenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblWohnsituationenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblWohnsituationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblWohnsituationenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblParameterTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblParameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblParameterTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblKrankenkassenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblKrankenkassen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblKrankenkassenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblBetreuungsnetz.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblBetreuungsnetzTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblKassenStatusTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblKassenStatus.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblKassenStatusTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblkommunikationTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblkommunikation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblkommunikationTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tblKrisenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tblKrisen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblKrisenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As _SAPV_QUATALINDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tblKrisenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblKrisen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblKrisenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblkommunikationTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblkommunikation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblkommunikationTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblKassenStatusTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblKassenStatus.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblKassenStatusTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblBetreuungsnetz.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblBetreuungsnetzTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblKrankenkassenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblKrankenkassen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblKrankenkassenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblParameterTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblParameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblParameterTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblWohnsituationenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblWohnsituationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblWohnsituationenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblicddiagnosenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblicddiagnosen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblicddiagnosenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._icd10_2010TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.icd10_2010.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._icd10_2010TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblAngehoerigenBeziehung.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblAngehoerigenBeziehungTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblSterbeortTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblSterbeort.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblSterbeortTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tbllaenderTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tbllaender.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tbllaenderTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblReligionenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblReligionen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblReligionenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblErnährungsZugänge.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblErnährungsZugängeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblBeatmungsgeräte.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblBeatmungsgeräteTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblRoteListeLightTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblRoteListeLight.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblRoteListeLightTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblZugangsartenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblZugangsarten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblZugangsartenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblleistungenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblleistungen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblleistungenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblDauermedikationVerlauf.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblDauermedikationVerlaufTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblStatistikTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblStatistik.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblStatistikTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblVerordnendeInstanten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblVerordnendeInstantenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblEinheitenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblEinheiten.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblEinheitenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblIndikationenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblIndikationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblIndikationenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblArbeitsbereiche.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblArbeitsbereicheTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tblApplikationenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tblApplikationen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblApplikationenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As _SAPV_QUATALINDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._tblParameterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblParameterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblWohnsituationenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblWohnsituationenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblKrankenkassenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblKrankenkassenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblKassenStatusTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblKassenStatusTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblBetreuungsnetzTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblArbeitsbereicheTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblicddiagnosenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblicddiagnosenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblAngehoerigenBeziehungTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblApplikationenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblApplikationenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblIndikationenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblIndikationenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblSterbeortTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblSterbeortTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._icd10_2010TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._icd10_2010TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblKrisenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblKrisenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblkommunikationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblkommunikationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblStatistikTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblStatistikTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblVerordnendeInstantenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblDauermedikationVerlaufTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblReligionenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblReligionenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tbllaenderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tbllaenderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblZugangsartenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblZugangsartenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblleistungenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblleistungenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblEinheitenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblEinheitenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblRoteListeLightTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblRoteListeLightTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblErnährungsZugängeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            If ((Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblBeatmungsgeräteTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapte"& _ 
                        "r muss die gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager enthält keine Verbindungsinformationen. Legen Sie jede T"& _ 
                        "ableAdapterManager TableAdapter-Eigenschaft auf eine gültige TableAdapter-Instan"& _ 
                        "z fest.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("Die Transaktion kann nicht gestartet werden. Die aktuelle Datenverbindung un"& _ 
                        "terstützt keine Transaktionen, oder der aktuelle Zustand lässt den Start der Tra"& _ 
                        "nsaktion nicht zu.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                If (Not (Me._tblParameterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblParameterTableAdapter, Me._tblParameterTableAdapter.Connection)
                    Me._tblParameterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblParameterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblParameterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblParameterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblParameterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblWohnsituationenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblWohnsituationenTableAdapter, Me._tblWohnsituationenTableAdapter.Connection)
                    Me._tblWohnsituationenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblWohnsituationenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblWohnsituationenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblWohnsituationenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblWohnsituationenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblKrankenkassenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblKrankenkassenTableAdapter, Me._tblKrankenkassenTableAdapter.Connection)
                    Me._tblKrankenkassenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblKrankenkassenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblKrankenkassenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblKrankenkassenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblKrankenkassenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblKassenStatusTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblKassenStatusTableAdapter, Me._tblKassenStatusTableAdapter.Connection)
                    Me._tblKassenStatusTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblKassenStatusTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblKassenStatusTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblKassenStatusTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblKassenStatusTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblBetreuungsnetzTableAdapter, Me._tblBetreuungsnetzTableAdapter.Connection)
                    Me._tblBetreuungsnetzTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblBetreuungsnetzTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblBetreuungsnetzTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblBetreuungsnetzTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblBetreuungsnetzTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblArbeitsbereicheTableAdapter, Me._tblArbeitsbereicheTableAdapter.Connection)
                    Me._tblArbeitsbereicheTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblArbeitsbereicheTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblArbeitsbereicheTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblArbeitsbereicheTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblArbeitsbereicheTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblicddiagnosenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblicddiagnosenTableAdapter, Me._tblicddiagnosenTableAdapter.Connection)
                    Me._tblicddiagnosenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblicddiagnosenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblicddiagnosenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblicddiagnosenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblicddiagnosenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblAngehoerigenBeziehungTableAdapter, Me._tblAngehoerigenBeziehungTableAdapter.Connection)
                    Me._tblAngehoerigenBeziehungTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblAngehoerigenBeziehungTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblAngehoerigenBeziehungTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblAngehoerigenBeziehungTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblAngehoerigenBeziehungTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblApplikationenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblApplikationenTableAdapter, Me._tblApplikationenTableAdapter.Connection)
                    Me._tblApplikationenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblApplikationenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblApplikationenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblApplikationenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblApplikationenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblIndikationenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblIndikationenTableAdapter, Me._tblIndikationenTableAdapter.Connection)
                    Me._tblIndikationenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblIndikationenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblIndikationenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblIndikationenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblIndikationenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblSterbeortTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblSterbeortTableAdapter, Me._tblSterbeortTableAdapter.Connection)
                    Me._tblSterbeortTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblSterbeortTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblSterbeortTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblSterbeortTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblSterbeortTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._icd10_2010TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._icd10_2010TableAdapter, Me._icd10_2010TableAdapter.Connection)
                    Me._icd10_2010TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._icd10_2010TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._icd10_2010TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._icd10_2010TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._icd10_2010TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblKrisenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblKrisenTableAdapter, Me._tblKrisenTableAdapter.Connection)
                    Me._tblKrisenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblKrisenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblKrisenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblKrisenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblKrisenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblkommunikationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblkommunikationTableAdapter, Me._tblkommunikationTableAdapter.Connection)
                    Me._tblkommunikationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblkommunikationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblkommunikationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblkommunikationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblkommunikationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblStatistikTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblStatistikTableAdapter, Me._tblStatistikTableAdapter.Connection)
                    Me._tblStatistikTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblStatistikTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblStatistikTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblStatistikTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblStatistikTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblVerordnendeInstantenTableAdapter, Me._tblVerordnendeInstantenTableAdapter.Connection)
                    Me._tblVerordnendeInstantenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblVerordnendeInstantenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblVerordnendeInstantenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblVerordnendeInstantenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblVerordnendeInstantenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblDauermedikationVerlaufTableAdapter, Me._tblDauermedikationVerlaufTableAdapter.Connection)
                    Me._tblDauermedikationVerlaufTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblDauermedikationVerlaufTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblDauermedikationVerlaufTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblDauermedikationVerlaufTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblDauermedikationVerlaufTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblReligionenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblReligionenTableAdapter, Me._tblReligionenTableAdapter.Connection)
                    Me._tblReligionenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblReligionenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblReligionenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblReligionenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblReligionenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tbllaenderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tbllaenderTableAdapter, Me._tbllaenderTableAdapter.Connection)
                    Me._tbllaenderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tbllaenderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tbllaenderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tbllaenderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tbllaenderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblZugangsartenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblZugangsartenTableAdapter, Me._tblZugangsartenTableAdapter.Connection)
                    Me._tblZugangsartenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblZugangsartenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblZugangsartenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblZugangsartenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblZugangsartenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblleistungenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblleistungenTableAdapter, Me._tblleistungenTableAdapter.Connection)
                    Me._tblleistungenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblleistungenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblleistungenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblleistungenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblleistungenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblEinheitenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblEinheitenTableAdapter, Me._tblEinheitenTableAdapter.Connection)
                    Me._tblEinheitenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblEinheitenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblEinheitenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblEinheitenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblEinheitenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblRoteListeLightTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblRoteListeLightTableAdapter, Me._tblRoteListeLightTableAdapter.Connection)
                    Me._tblRoteListeLightTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblRoteListeLightTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblRoteListeLightTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblRoteListeLightTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblRoteListeLightTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblErnährungsZugängeTableAdapter, Me._tblErnährungsZugängeTableAdapter.Connection)
                    Me._tblErnährungsZugängeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblErnährungsZugängeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblErnährungsZugängeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblErnährungsZugängeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblErnährungsZugängeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblBeatmungsgeräteTableAdapter, Me._tblBeatmungsgeräteTableAdapter.Connection)
                    Me._tblBeatmungsgeräteTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tblBeatmungsgeräteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tblBeatmungsgeräteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblBeatmungsgeräteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblBeatmungsgeräteTableAdapter.Adapter)
                    End If
                End If
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._tblParameterTableAdapter) Is Nothing) Then
                    Me._tblParameterTableAdapter.Connection = CType(revertConnections(Me._tblParameterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblParameterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblWohnsituationenTableAdapter) Is Nothing) Then
                    Me._tblWohnsituationenTableAdapter.Connection = CType(revertConnections(Me._tblWohnsituationenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblWohnsituationenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblKrankenkassenTableAdapter) Is Nothing) Then
                    Me._tblKrankenkassenTableAdapter.Connection = CType(revertConnections(Me._tblKrankenkassenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblKrankenkassenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblKassenStatusTableAdapter) Is Nothing) Then
                    Me._tblKassenStatusTableAdapter.Connection = CType(revertConnections(Me._tblKassenStatusTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblKassenStatusTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblBetreuungsnetzTableAdapter) Is Nothing) Then
                    Me._tblBetreuungsnetzTableAdapter.Connection = CType(revertConnections(Me._tblBetreuungsnetzTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblBetreuungsnetzTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblArbeitsbereicheTableAdapter) Is Nothing) Then
                    Me._tblArbeitsbereicheTableAdapter.Connection = CType(revertConnections(Me._tblArbeitsbereicheTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblArbeitsbereicheTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblicddiagnosenTableAdapter) Is Nothing) Then
                    Me._tblicddiagnosenTableAdapter.Connection = CType(revertConnections(Me._tblicddiagnosenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblicddiagnosenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblAngehoerigenBeziehungTableAdapter) Is Nothing) Then
                    Me._tblAngehoerigenBeziehungTableAdapter.Connection = CType(revertConnections(Me._tblAngehoerigenBeziehungTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblAngehoerigenBeziehungTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblApplikationenTableAdapter) Is Nothing) Then
                    Me._tblApplikationenTableAdapter.Connection = CType(revertConnections(Me._tblApplikationenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblApplikationenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblIndikationenTableAdapter) Is Nothing) Then
                    Me._tblIndikationenTableAdapter.Connection = CType(revertConnections(Me._tblIndikationenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblIndikationenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblSterbeortTableAdapter) Is Nothing) Then
                    Me._tblSterbeortTableAdapter.Connection = CType(revertConnections(Me._tblSterbeortTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblSterbeortTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._icd10_2010TableAdapter) Is Nothing) Then
                    Me._icd10_2010TableAdapter.Connection = CType(revertConnections(Me._icd10_2010TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._icd10_2010TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblKrisenTableAdapter) Is Nothing) Then
                    Me._tblKrisenTableAdapter.Connection = CType(revertConnections(Me._tblKrisenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblKrisenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblkommunikationTableAdapter) Is Nothing) Then
                    Me._tblkommunikationTableAdapter.Connection = CType(revertConnections(Me._tblkommunikationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblkommunikationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblStatistikTableAdapter) Is Nothing) Then
                    Me._tblStatistikTableAdapter.Connection = CType(revertConnections(Me._tblStatistikTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblStatistikTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblVerordnendeInstantenTableAdapter) Is Nothing) Then
                    Me._tblVerordnendeInstantenTableAdapter.Connection = CType(revertConnections(Me._tblVerordnendeInstantenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblVerordnendeInstantenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblDauermedikationVerlaufTableAdapter) Is Nothing) Then
                    Me._tblDauermedikationVerlaufTableAdapter.Connection = CType(revertConnections(Me._tblDauermedikationVerlaufTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblDauermedikationVerlaufTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblReligionenTableAdapter) Is Nothing) Then
                    Me._tblReligionenTableAdapter.Connection = CType(revertConnections(Me._tblReligionenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblReligionenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tbllaenderTableAdapter) Is Nothing) Then
                    Me._tbllaenderTableAdapter.Connection = CType(revertConnections(Me._tbllaenderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tbllaenderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblZugangsartenTableAdapter) Is Nothing) Then
                    Me._tblZugangsartenTableAdapter.Connection = CType(revertConnections(Me._tblZugangsartenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblZugangsartenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblleistungenTableAdapter) Is Nothing) Then
                    Me._tblleistungenTableAdapter.Connection = CType(revertConnections(Me._tblleistungenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblleistungenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblEinheitenTableAdapter) Is Nothing) Then
                    Me._tblEinheitenTableAdapter.Connection = CType(revertConnections(Me._tblEinheitenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblEinheitenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblRoteListeLightTableAdapter) Is Nothing) Then
                    Me._tblRoteListeLightTableAdapter.Connection = CType(revertConnections(Me._tblRoteListeLightTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblRoteListeLightTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblErnährungsZugängeTableAdapter) Is Nothing) Then
                    Me._tblErnährungsZugängeTableAdapter.Connection = CType(revertConnections(Me._tblErnährungsZugängeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblErnährungsZugängeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblBeatmungsgeräteTableAdapter) Is Nothing) Then
                    Me._tblBeatmungsgeräteTableAdapter.Connection = CType(revertConnections(Me._tblBeatmungsgeräteTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tblBeatmungsgeräteTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Sort rows in top-down order.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            Private _relation As Global.System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Function GetRoot(ByVal row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
                Dim root As Global.System.Data.DataRow = row
                distance = 0

                Dim traversedRows As Global.System.Collections.Generic.IDictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow) = New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow)()
                traversedRows(row) = row

                Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])

                Do While ((Not (parent) Is Nothing)  _
                            AndAlso (traversedRows.ContainsKey(parent) = false))
                    distance = (distance + 1)
                    root = parent
                    traversedRows(parent) = parent
                    parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])

                Loop

                If (distance = 0) Then
                    traversedRows.Clear
                    traversedRows(row) = row
                    parent = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)

                    Do While ((Not (parent) Is Nothing)  _
                                AndAlso (traversedRows.ContainsKey(parent) = false))
                        distance = (distance + 1)
                        root = parent
                        traversedRows(parent) = parent
                        parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)

                    Loop
                End If

                Return root
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If

                Dim distance1 As Integer = 0
                Dim root1 As Global.System.Data.DataRow = Me.GetRoot(row1, distance1)

                Dim distance2 As Integer = 0
                Dim root2 As Global.System.Data.DataRow = Me.GetRoot(row2, distance2)

                If Object.ReferenceEquals(root1, root2) Then
                    Return (Me._childFirst * distance1.CompareTo(distance2))
                Else
                    If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
                        Return -1
                    Else
                        Return 1
                    End If
                End If
            End Function
        End Class
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
