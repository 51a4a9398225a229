''' <summary>
''' Edits the parameter table. Loading fills it and hides adding new rows. Saving writes edits to
''' the database, then reopens the shared connection to reload values through Get_DefaultIDs,
''' Get_Heimatadresse and GetVerordnungsregeln. Double-clicking the key group box can unlock row
''' adding and the naming fields.
''' </summary>
Public Class fparameter
    Private Sub TblParameterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblParameterBindingNavigatorSaveItem.Click
        Me.Validate()
        ' for Mono: its Validate does nothing, so the focused field's binding is written here
        If ActiveControl IsNot Nothing Then ActiveControl.DataBindings.Cast(Of Binding).ToList.ForEach(Sub(b) b.WriteValue())
        ' Commits the current row's pending edits into the dataset so that UpdateAll sends them
        ' too.
        Me.TblParameterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

        Try
            ' If opening or any loader throws, ErrorOpeningDB is set and the connection string is
            ' shown. Finally closes the connection either way.
            conn.Open()
            Get_DefaultIDs()
            Get_Heimatadresse()
            GetVerordnungsregeln()

            AddEnvironment()
        Catch ex As Exception
            ErrorOpeningDB = True
            MsgBox("Keine Verbindung " & conn.ConnectionString, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try

        AddEnvironment()

    End Sub

    Private Sub fparameter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblParameterTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblParameter)
        BindingNavigatorAddNewItem.Visible = False

    End Sub

    Private Sub gbSchluessel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbSchluessel.DoubleClick
        ' Only an exact match of the entered text lifts the restrictions set in load and by the
        ' read-only fields.
        If InputBox("Kennwort...(Nm13Szv):", , "") = "<ADMIN_PASSWORD>" Then
            BindingNavigatorAddNewItem.Visible = True
            ParBeschreibungTextBox.ReadOnly = False
            ParBereichTextBox.ReadOnly = False
            ParNameTextBox.ReadOnly = False
        End If
    End Sub
End Class
