<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fadressverwaltung
    Inherits dradedor.fpflege

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fadressverwaltung))
        Me.TblpersonenBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblpersonenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TblpersonenBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblpersonenBindingSource1
        '
        Me.TblpersonenBindingSource1.DataSource = GetType(dradedor.tblpersonen)
        '
        'TblpersonenBindingSource
        '
        Me.TblpersonenBindingSource.DataSource = GetType(dradedor.tblpersonen)
        '
        'fadressverwaltung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1277, 710)
        Me.Controls.Add(Me.spContMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fadressverwaltung"
        Me.Text = "SAPV Adressverwaltung"
        CType(Me.TblpersonenBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblpersonenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblpersonenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblpersonenBindingSource1 As System.Windows.Forms.BindingSource
End Class
