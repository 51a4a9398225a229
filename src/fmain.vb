' Designer-side half of the fmain form: it declares the toolbar, menu and label controls as
' WithEvents fields so Handles clauses can bind to them, keeps form-level state for a
' PersonenDataContext, a panel-bar action list and a current TreeNode, and frees the designer
' component container on disposal.
Imports BinaryMission.WinFormControls.NavigationControls.HelperObjects.Designers
Imports Binarymission.WinFormControls.NavigationControls
Imports Binarymission.WinFormControls.Navigationcontrols.Enums
Imports ahof
Imports ahofOffice
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmain
    Inherits MonoForm ' Mono: closes as on .NET, see MonoForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is still disposed even if disposing the
        ' component container throws.
        Try
            ' Components are released only on explicit disposal, not on the finalizer path, and
            ' the check skips forms where the designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tbVerstorben As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AusblendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents TSBBesprechungsAssistent As System.Windows.Forms.ToolStripButton
    Friend WithEvents EinheitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErnährungszugängeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeatmungsgeräteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenexportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Dim db As PersonenDataContext
    Private actionl As BinaryPanelBarControlActionList
    Dim _actNode As TreeNode
End Class
