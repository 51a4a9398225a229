''' <summary>
''' Dialog that wraps UcRTFTextBox1 so a caller can edit text and learn whether to keep it. The
''' caller assigns Title before showing the form, fills TextBoxText or TextBoxRtf, then reads Cancel
''' and the properties after close. TakIt closes with Cancel False, while Abbruch sets it True only
''' after the user confirms.
''' </summary>
Public Class ftexteditor
    Private Sub UcRTFTextBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcRTFTextBox1.Load

    End Sub
    Private Sub ftexteditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UcRTFTextBox1.VollbildschirmToolStripButton.Visible = False
        ' Title is read only here, so it must be set before the form loads.
        UcRTFTextBox1.gbTextBox.Text = Title
    End Sub
    Public Property TextBoxText() As String
        Get
            Return UcRTFTextBox1.TextBox.Text
        End Get
        Set(ByVal value As String)
            UcRTFTextBox1.TextBox.Text = value
        End Set
    End Property
    Dim _Text As String
    Dim _Rtf As String
    ''' <summary>
    ''' Works on the inner control's Rtf, so it and TextBoxText share one document.
    ''' </summary>
    Public Property TextBoxRtf() As String
        Get
            Return UcRTFTextBox1.TextBox.Rtf
        End Get
        Set(ByVal value As String)
            UcRTFTextBox1.TextBox.Rtf = value
        End Set
    End Property
    Public Title As String
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If msg(DialogArt.Sicherheitsnachfrage_Ja_Nein, "Schließen, ohne den Text zu übernehmen?") = MsgBoxResult.Yes Then
            Cancel = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Stays False unless a confirmed abort sets it, and TakIt resets it when a form is reused.
    ''' </summary>
    Public Cancel As Boolean = False
    Private Sub TakIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakIt.Click
        Cancel = False
        Me.Close()
    End Sub

    Private Sub Abbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbruch.Click
        If msg(DialogArt.Sicherheitsnachfrage_Ja_Nein, "Schließen, ohne den Text zu übernehmen?") = MsgBoxResult.Yes Then
            Cancel = True
            Me.Close()
        End If
    End Sub
End Class
