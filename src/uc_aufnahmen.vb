' Declares the designer-side members of the uc_aufnahmen control, a subclass of uc_detail: its
' grid columns, grouped check box and numeric up-down controls, per-instance state fields and the
' AufnahmeChanged event.
Imports System.ComponentModel
Imports dradedor.DataTypeHelpers
Imports System.Data.SqlClient
Imports uc_Detail
Imports dradedor.Globals


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uc_aufnahmen
    Inherits uc_detail

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on these declarations lets methods of this class handle the controls' events with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents dgvFallMitarbeiterSort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fmi_mitID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents GbPflegeGrad As GroupBox
    Friend WithEvents vozPflegeGradBeginnBeantragtCheckBox As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents VozPflegeGradBeginnNumericUpDown As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown
    Friend WithEvents gbPflegeGradEnde As GroupBox
    Friend WithEvents cbPflegeGradEndeBeantragt As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents UpDownPflegeGradEnde As Binarymission.WinFormControls.BinaryUpDown.BinaryNumericUpDown

    Private _patid As Integer
    Private _VerordnungsZyklus As tblVerordnungsZyklen
    ''' <summary>
    ''' An IQueryable defers its query, so enumerating it runs the query again each time.
    ''' </summary>
    Private _VerordnungsZyklusListe As IQueryable(Of tblVerordnungsZyklen)

    Private _id As Integer
    Private _nodetext As String
    Private _machnix As Boolean
    ''' <summary>
    ''' Until assigned, this holds Date's default value, midnight on 1 January of year 1.
    ''' </summary>
    Private _oldDateEnde As Date
    Public intervall As String
    Private mList As List(Of Mitarbeiter)

    ''' <summary>
    ''' Handlers must match the signature of AufnahmeChangedEventHandler.
    ''' </summary>
    Public Event AufnahmeChanged As AufnahmeChangedEventHandler
    Public InternalCall As Boolean

End Class
