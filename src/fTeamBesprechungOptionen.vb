''' <summary>
''' Dialog for choosing a service type from the tblleistungen table. It works in two modes. With
''' IsTemp set, it only returns the chosen ID in SelectedlstID. Otherwise it also stores that ID as
''' the team meeting default, both in the parameter table and in Defaults.lstID_TeamBesprechung.
''' Cancel reports whether the user confirmed.
''' </summary>
Public Class fTeamBesprechungOptionen

    ''' <summary>
    ''' Starts as True, so closing the window without Save counts as a cancel.
    ''' </summary>
    Public Cancel As Boolean = True
    ''' <summary>
    ''' Must be set before the form loads, because Load reads it.
    ''' </summary>
    Public IsTemp As Boolean = False
    Public SelectedlstID As Integer

    Private Sub TblleistungenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblleistungenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._SAPV_QUATALINDataSet)

    End Sub

    Private Sub fTeamBesprechungOptionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The combo box is filled before the default is preselected, so that SelectedValue can
        ' match a loaded row.
        Me.TblleistungenTableAdapter.Fill(Me._SAPV_QUATALINDataSet.tblleistungen)

        If IsTemp Then
            Me.Text = "Auswahl Leistungsart des Teams"
            Me.Label1.Text = "Bitte wählen Sie die Leistung aus, für die jetzt mehrere Mitarbeiter im Team erfasst werden sollen."
            Me.SelectedlstID = Defaults.lstID_TeamBesprechung
        End If

        If CheckDefaultIDTeambesprechung() Then Me.LsttextComboBox.SelectedValue = Defaults.lstID_TeamBesprechung

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' A value of 0 is treated as "nothing selected" and keeps the dialog open.
        If Me.LsttextComboBox.SelectedValue = 0 Then
            ahoTools.msg(, "Bitte eine Leistungsart auswählen.")
            Exit Sub
        End If

        Me.SelectedlstID = Me.LsttextComboBox.SelectedValue

        ' Temporary mode returns the choice without saving any default.
        If Me.IsTemp Then
            Me.Cancel = False
            Me.Close()
            Exit Sub
        End If

        Dim tP As New tblParameter
        tP.parBereich = "DEFAULTIDS"
        tP.parName = "lstid_Teambesprechung"
        tP.parBeschreibung = "ID für Leistungsart Besprechungen"
        tP.parbool1 = False
        tP.parVisible = True
        tP.parint1 = Me.LsttextComboBox.SelectedValue
        database.SetDefaultParameters(tP)

        'Default für lstID_TeamBesprechung
        Defaults.lstID_TeamBesprechung = tP.parint1
        Me.Cancel = False
        Me.Close()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Cancel = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Stop
    End Sub
End Class
