' A designer-generated partial user control, derived from uc_detail, that lays out editing fields
' for a person record. These fields cover names, title, salutation, department, address with
' postal code and country, origin country, religion, remarks and a grid of communication entries.
' The BindingSource fields are declared alongside the text and combo controls. Dispose frees the
' designer's component container and then the base class. The constructor builds the controls
' first and only then adjusts the communication grid, so that grid already exists when it is
' configured. Class-level fields keep a person query, the current person, postal code results and
' two lookup flags.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uc_person
    Inherits uc_detail

    'Control überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose runs even if releasing the component container
        ' throws, so the base class cleanup is never skipped.
        Try
            ' Components are released only on an explicit Dispose call, where disposing is True,
            ' not from a finalizer. The Nothing check covers a control whose designer never
            ' created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events, and reassigning a field
    ''' moves the handlers to the new instance.
    ''' </summary>
    Friend WithEvents TblpersonenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerName1TextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbName As System.Windows.Forms.GroupBox
    Friend WithEvents Pername3TextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TbladressartenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Per_adaidComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents PerName2Label As System.Windows.Forms.Label
    Friend WithEvents PerName1Label As System.Windows.Forms.Label
    Friend WithEvents Pername3Label As System.Windows.Forms.Label
    Friend WithEvents Per_titidComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents Per_titidLabel As System.Windows.Forms.Label
    Friend WithEvents TblTitelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Per_anridComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TblanredenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerabteilungTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents GbAdresse As System.Windows.Forms.GroupBox
    Friend WithEvents Per_lndIdComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TbllaenderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerstrTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents PerortTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents PerpostfachTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents Perplz_pfTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbBemerkungen As System.Windows.Forms.GroupBox
    Friend WithEvents PerspracheTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents PerkommentarTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TblkommunikationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gbKommunikation As System.Windows.Forms.GroupBox
    Friend WithEvents TblkommunikationDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents pbPostfach As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonKarte As System.Windows.Forms.Button
    Friend WithEvents PerName2TextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents PeradresszusatzTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents perKilometerTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents TblPostleitzahlenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerPLZTextBox As Binarymission.WinFormControls.TextControls.BinaryExtendedText
    Friend WithEvents gbEthnik As System.Windows.Forms.GroupBox
    Friend WithEvents lblHerkunftsland As System.Windows.Forms.Label
    Friend WithEvents per_lndidHerkunftComboBox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    Friend WithEvents TbllaenderHerkunftBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TblReligionenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents per_relidCombobox As Binarymission.WinFormControls.ComboBoxControls.BinaryTextComboBox
    ''' <summary>
    ''' The grid's five columns are, in order, priority, type, two check box flags for screen and
    ''' print, and the entry text.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumnkomPrioritaet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumnkomTyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents komShowOnScreen As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents komShowOnPrint As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumnkomEintrag As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these fields Private. personListe holds a query over tblpersonen,
    ''' and _person holds a single record of that type.
    ''' </summary>
    Dim personListe As IQueryable(Of tblpersonen)
    Dim _person As tblpersonen

    Dim _nodetext As String
    Dim _ttText As String

    Dim plzList As IQueryable(Of tblPostleitzahlen)

    ''' <summary>
    ''' titelCol is created with the instance, so it is never Nothing. Both not-found flags start as
    ''' False.
    ''' </summary>
    Dim titelCol As New Collection
    Dim plzNotFound As Boolean = False
    Dim ortNotFound As Boolean = False

    ''' <summary>
    ''' The German text tells the user to fill this field only for an additional PO box address and
    ''' otherwise to use the regular postal code, town and street fields.
    ''' </summary>
    Dim PostfachWarntext As String = "Bitte füllen Sie dieses Feld nur aus, wenn eine zusätzliche Posfachadresse angegeben werden soll. Ansonsten bitte die normale PLZ- und Orts- und Straßenangabe für das Postfach benutzen"

    ''' <summary>
    ''' InitializeComponent must run first because it creates TblkommunikationDataGridView. Calling
    ''' AddRowsByButton before it would pass Nothing instead of the grid.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        MonoBindings.AddRowsByButton(TblkommunikationDataGridView) ' Mono: no new-row line, see AddRowsByButton.
    End Sub

End Class
