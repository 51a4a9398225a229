' Declares one part of the partial user control uc_Dauermedikation, which derives from uc_detail:
' the WithEvents controls it shows (navigator toolbar buttons, a grid with combo and text columns,
' date pickers, text boxes, labels and three radio buttons) and the private state that the other
' parts of the class share. The state includes LINQ queries, loaded entity objects, a
' PersonenDataContext, VB Collections and flags. The constructor only runs InitializeComponent.
' Dispose releases the component container and then always hands off to uc_detail's Dispose.
Imports dradedor.DatabaseHelper
Imports dradedor.DBHelper
Imports Binarymission.WinFormControls.WinFormHelpers
Imports System.Data.Linq
Imports ahof


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uc_Dauermedikation
    Inherits uc_detail

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to these controls' events
    ''' through Handles clauses. Reassigning one of these fields moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnHistory As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblDauerMedikationenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents DateTimemddUserChangeDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents UcDauermedikationVerlauf As dradedor.uc_DauermedikationVerlauf
    Friend WithEvents Uc_DauerMedikationsOptionen1 As dradedor.Uc_DauerMedikationsOptionen
    Friend WithEvents LabelEinheit2 As System.Windows.Forms.Label
    Friend WithEvents mddBerechneteAnzahTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents lblDarreichungsform As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerAbgesetztAm As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAbgesetztAm As System.Windows.Forms.Label
    Friend WithEvents dgvEinnahmeZeit As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsbAlleGenehmigen As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelEinheit4 As System.Windows.Forms.Label
    Friend WithEvents lblTagesDosis As System.Windows.Forms.Label
    Friend WithEvents mddTagesdosisText As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents mddTagesDosisOldText As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelEinheit3 As System.Windows.Forms.Label
    Friend WithEvents rbAllMedicaments As System.Windows.Forms.RadioButton
    Friend WithEvents rbInActiveMedicaments As System.Windows.Forms.RadioButton
    Friend WithEvents rbActiveMedicaments As System.Windows.Forms.RadioButton
    Friend WithEvents dgvDauerMedikationen As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvColVerordnetAm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelEinheit1 As System.Windows.Forms.Label

#Region "Attributes"

    ''' <summary>
    ''' An IQueryable is deferred, so each enumeration runs the query again against its source
    ''' instead of reading a stored snapshot.
    ''' </summary>
    Private _MedikamentListe As IQueryable(Of tblDauerMedikationen)
    Private _Medikament As tblDauerMedikationen
    ''' <summary>
    ''' Created empty along with the instance, so it is a usable list before anything fills it.
    ''' </summary>
    Private _MedikamentToList As New List(Of tblDauerMedikationen)
    Private _ZeitPlanDosisListe As IQueryable(Of tblDauerMedikationenZeitplanDosis)
    Private _RoteListeLight As tblRoteListeLight
    Private _OldDauerMedikationVerlauf As tblDauermedikationVerlauf
    ''' <summary>
    ''' A Microsoft.VisualBasic.Collection is indexed from 1, and its string keys are optional.
    ''' </summary>
    Private _OldDauerMedikationVerlaufCol As Microsoft.VisualBasic.Collection
    Private _Medikationsverlauf As clsMedikationsverlauf
    Private _patient As tblPatienten
    ''' <summary>
    ''' Each control instance gets its own PersonenDataContext when its field initializers run.
    ''' Entities loaded through it are change-tracked by that context.
    ''' </summary>
    Private dbZP As New PersonenDataContext
    Private _id As Integer
    Private _patid As Integer
    Private _nodetext As String
    Private _FilterString As String = ""

    ''' <summary>
    ''' Starts False for every new instance.
    ''' </summary>
    Private IsSterbeTextDeleted As Boolean = False

    Private _Zeiten As List(Of String)
    Private _DosisZeiten As List(Of String)
    Private _isNewAdded As Boolean
    ''' <summary>
    ''' Both collections exist from construction on, unlike _OldDauerMedikationVerlaufCol, which
    ''' stays Nothing until assigned.
    ''' </summary>
    Private _coldmz As New Microsoft.VisualBasic.Collection
    Private _colmdd As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' A ChangeSet groups the pending inserts, updates and deletes of a DataContext, as returned by
    ''' GetChangeSet.
    ''' </summary>
    Private cs As System.Data.Linq.ChangeSet
    ''' <summary>
    ''' One declaration creates two separate String fields, and both start as Nothing.
    ''' </summary>
    Private _darreichungsform, _anzahlDarreichung As String
    ''' <summary>
    ''' Nullable(Of Date) lets "no date" be kept apart from any real date, including Date's default
    ''' value.
    ''' </summary>
    Private _oldUserChangeDate As Nullable(Of Date)
    ''' <summary>
    ''' Unlike the other Boolean flags here, this one starts True.
    ''' </summary>
    Private _isMedOutOfCombobox As Boolean = True

#End Region

    ''' <summary>
    ''' In VB, field initializers run before the rest of the constructor body, so dbZP and the
    ''' collections already exist when InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes uc_detail's Dispose run even when disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose, not when the call comes from
            ' finalization, and only if the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
