''' <summary>
''' Stores the chosen search mode in the SuchOptionen setting as 0, 1 or 2, one per radio button;
''' loading checks the button matching the stored value, and the OK click writes the checked
''' button's number and saves.
''' </summary>
Public Class uc_Suchoptionen

    Private Sub cmdSucheOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSucheOk.Click
        If Me.rbProfiSuche.Checked = True Then
            My.Settings.SuchOptionen = 0
        End If
        ' If no button is checked, the previous setting stays and is saved again unchanged.
        If Me.rbLinksBuendig.Checked = True Then
            My.Settings.SuchOptionen = 1
        End If
        If Me.rbFreitext.Checked = True Then
            My.Settings.SuchOptionen = 2
        End If
        My.Settings.Save()
    End Sub

    Private Sub uc_Suchoptionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A stored value outside 0 to 2 matches no case, so the buttons keep their designer state.
        Select Case My.Settings.SuchOptionen
            Case 0
                rbProfiSuche.Checked = True
            Case 1
                rbLinksBuendig.Checked = True
            Case 2
                rbFreitext.Checked = True

        End Select
    End Sub
End Class
