''' <summary>
''' The diagnoses of a case (tblDiagnosenInVerordnungen): a grid of number, text, version and the
''' main-diagnosis mark, and a pick list of the ICD catalogue (icd10_2010) that adds a diagnosis.
''' The owner binds TblDiagnosenInVerordnungenBindingSource to the case's diagnoses.
''' </summary>
Public Class uc_diagnosen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents dgvDiag As DataGridView
    Friend WithEvents TblDiagnosenInVerordnungenBindingSource As BindingSource
    Friend WithEvents cbICD As ComboBox
    Friend WithEvents btnUebernehmen As Button
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        TblDiagnosenInVerordnungenBindingSource = New BindingSource(components)
        TblDiagnosenInVerordnungenBindingSource.DataSource = GetType(tblDiagnosenInVerordnungen)
        dgvDiag = New DataGridView
        cbICD = New ComboBox
        btnUebernehmen = New Button
        Dim pnl As New Panel With {.Dock = DockStyle.Top, .Height = 28}

        cbICD.Dock = DockStyle.Fill
        cbICD.DropDownStyle = ComboBoxStyle.DropDown
        cbICD.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        cbICD.AutoCompleteSource = AutoCompleteSource.ListItems
        cbICD.Name = "cbICD"
        btnUebernehmen.SetBounds(409, 2, 100, 23)
        btnUebernehmen.Dock = DockStyle.Right
        btnUebernehmen.Text = "Übernehmen"
        btnUebernehmen.Name = "btnUebernehmen"
        pnl.Controls.Add(cbICD)
        pnl.Controls.Add(btnUebernehmen)

        With dgvDiag
            .Name = "dgvDiag"
            .Dock = DockStyle.Fill
            .AutoGenerateColumns = False
            .AllowUserToAddRows = False
            .DataSource = TblDiagnosenInVerordnungenBindingSource
            .Columns.Add(New DataGridViewCheckBoxColumn With {.DataPropertyName = "vdgIstHauptdiagnose", .HeaderText = "Haupt", .Width = 45})
            .Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "vdgNummer", .HeaderText = "ICD", .Width = 70})
            .Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "vdgText", .HeaderText = "Diagnose", .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
            .Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "vdgVersion", .HeaderText = "Version", .Width = 80})
        End With

        Controls.Add(dgvDiag)
        Controls.Add(pnl)
        Name = "uc_diagnosen"
        Size = New Size(600, 200)
    End Sub

    Private Sub uc_diagnosen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' In the designer no database context is opened, and the pick list stays empty.
        If DesignMode Then Exit Sub
        Try
            Dim pdc As New PersonenDataContext
            cbICD.DisplayMember = "icdAnzeige"
            ' The items are icd10_2010 objects sorted by number, which the click handler relies on
            ' when it casts SelectedItem.
            cbICD.DataSource = (From x In pdc.icd10_2010 Order By x.icdNummer).ToList
        Catch ex As Exception
            ' If the catalogue cannot be read, the list is disabled so no diagnosis can be picked.
            cbICD.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Adds the chosen catalogue entry; the first diagnosis of a case becomes the main diagnosis.
    ''' </summary>
    Private Sub btnUebernehmen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUebernehmen.Click
        Dim icd As icd10_2010 = TryCast(cbICD.SelectedItem, icd10_2010)
        ' Nothing is added when no catalogue entry is selected.
        If icd Is Nothing Then Exit Sub
        Dim Diagnose As tblDiagnosenInVerordnungen = TblDiagnosenInVerordnungenBindingSource.AddNew
        With Diagnose
            .vdgNummer = icd.icdNummer
            .vdgText = icd.icdText
            .vdgVersion = "ICD10 2010"
            ' Count already includes the new row, so it is 1 only for a case that had no
            ' diagnosis; with two existing ones Count is 3 and the mark stays False.
            .vdgIstHauptdiagnose = TblDiagnosenInVerordnungenBindingSource.Count = 1
        End With
        ' Mono: its EndEdit ends no AddNew, and only that puts the diagnosis into the case's set.
        CType(TblDiagnosenInVerordnungenBindingSource.List, System.ComponentModel.ICancelAddNew).EndNew(TblDiagnosenInVerordnungenBindingSource.IndexOf(Diagnose))
        TblDiagnosenInVerordnungenBindingSource.EndEdit()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container holds the binding source, so it is disposed here too.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
