Imports System.Windows.Forms

Public Class fBeziehungen

    Private Sub TblAngehoerigenBeziehungBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblAngehoerigenBeziehungBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run first so the cell and row still being edited reach the
        ' dataset before UpdateAll saves it.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's open cell is committed here.
        Me.TblAngehoerigenBeziehungDataGridView.EndEdit()
        Me.TblAngehoerigenBeziehungBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fBeziehungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Mono's grid turns its new-row line into a pending empty row on each fill or delete; rows are added with the + button there.
        Me.TblAngehoerigenBeziehungDataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.TblAngehoerigenBeziehungTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblAngehoerigenBeziehung)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's navigator adds the row without validating, so the grid's open cell is committed first.
        Me.TblAngehoerigenBeziehungDataGridView.EndEdit()
    End Sub
End Class
