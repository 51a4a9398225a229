''' <summary>
''' Dialog for entering a folder path, typed or picked from a folder browser, with OK and Cancel
''' buttons. The resize handler lays the controls out on a fixed margin. Both buttons only hide the
''' form, so the Cancel flag and the path text box can still be read after the dialog closes.
''' </summary>
Public Class fPfadeingabe

    ''' <summary>
    ''' Set to False by OK and to True by Cancel; it keeps its last value if the form is hidden some
    ''' other way.
    ''' </summary>
    Public Cancel As Boolean = False
    Private Sub fPfadeingabe_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim Rand As Integer = 20
        Try
            With Me.lblDescription
                .Top = Rand
                .Left = Rand
                .Width = Me.Width - 2 * Rand

                Me.PathTextBox.Left = Rand
                ' Leaves room for the open button plus a 2-pixel adjustment. For example, a form
                ' 400 wide with a 30-wide button gives 360 - 30 - 20 + 2 - 20 = 292.
                Me.PathTextBox.Width = .Width - Me.pbOpen.Width - Rand + 2 - Rand
                Me.PathTextBox.Top = .Top + .Height + Rand
            End With

            With Me.pbOpen
                .Top = Me.PathTextBox.Top
                ' The button's left edge is 18 pixels past the end of the text box. With the
                ' numbers above that is 20 + 292 + 18 = 330.
                .Left = Me.PathTextBox.Left + Me.PathTextBox.Width + Rand - 2
            End With

            With Me.btnOK
                ' Right-aligns OK with the open button, one margin below it.
                .Left = Me.pbOpen.Left + Me.pbOpen.Width - .Width
                .Top = Me.pbOpen.Top + Me.pbOpen.Height + Rand
            End With
            Me.btnCancel.Top = Me.btnOK.Top
            Me.btnCancel.Left = Me.btnOK.Left - Me.btnCancel.Width - Rand
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Cancel = False
        ' Hide rather than Close, so the form's state stays available afterwards.
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Cancel = True
        Me.Hide()
    End Sub

    Private Sub pbOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbOpen.Click
        ' Only a confirmed selection replaces the text box; after a cancel, SelectedPath keeps its previous value.
        If Me.FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.PathTextBox.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub
End Class
