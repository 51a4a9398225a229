<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fKrankenKassen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fKrankenKassen))
        Me.TblKrankenkassenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TblKrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblKrankenkassenBindingSource
        '
        Me.TblKrankenkassenBindingSource.DataSource = GetType(dradedor.tblKrankenkassen)
        '
        'fKrankenKassen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1274, 668)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fKrankenKassen"
        Me.SucheText = resources.GetString("$this.SucheText")
        Me.Text = "quatanex.net Verwaltung Krankenkassen"
        CType(Me.TblKrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblKrankenkassenBindingSource As System.Windows.Forms.BindingSource
End Class
