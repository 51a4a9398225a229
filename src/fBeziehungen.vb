Imports System.Windows.Forms

Public Class fBeziehungen

    Private Sub TblAngehoerigenBeziehungBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblAngehoerigenBeziehungBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run first so the cell and row still being edited reach the
        ' dataset before UpdateAll saves it.
        Me.Validate()
        Me.TblAngehoerigenBeziehungBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fBeziehungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TblAngehoerigenBeziehungTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblAngehoerigenBeziehung)

    End Sub

End Class
