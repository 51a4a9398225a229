' Partial designer half of a patient detail user control built on uc_detail: it declares the child
' controls, the patient query and record fields, a person filter fragment and two events. The
' constructor builds the controls, and Dispose frees the designer container before the base
' cleanup.
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uc_Patient
    Inherits uc_detail

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base cleanup still runs if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UcMedidata As Uc_Medidata
    Friend WithEvents cgSterbeOrt As System.Windows.Forms.CheckBox
    Friend WithEvents dtppatAbgerechnetAm As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAbgerechnetAm As System.Windows.Forms.Label
    Friend WithEvents cbPatZuListen As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents bcpatIsPrivatPatient As Binarymission.WinFormControls.BinaryButtonSuite.BinaryCheckBox
    Friend WithEvents UcRTFTextBox1 As ucRTFTextBox

#Region "Declarations"

    Private PatientListe As IQueryable(Of tblPatienten)
    Private Patient As tblPatienten
    Private _id As Int32
    Private _nodetext As String
    Private _ttText As String
    ''' <summary>
    ''' Begins with " And " so it must be appended to an existing WHERE clause; it excludes persons
    ''' already used as pat_perid and keeps only per_adaID = 1.
    ''' </summary>
    Dim _FilterString As String = " And perid not in (Select pat_perid from tblpatienten) and per_adaID = 1 "
    Dim IsSterbeTextDeleted As Boolean = False
    Public Event PatientSaved As PatientSavedEventHandler
    Public Event AdresseChanged As AdresseChangedEventHandler


#End Region

    ''' <summary>
    ''' InitializeComponent must run first, since the WithEvents controls stay Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
