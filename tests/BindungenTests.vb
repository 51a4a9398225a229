' Under Mono a save from the tool bar, which takes no focus, keeps the value still being typed
' (MonoBindings.Register, as the start registers it, writes it before the click as .NET's EndEdit).
<Collection("Datenbank")>
Public Class BindungenTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Ein_nicht_verlassenes_Feld_wird_mit_gespeichert()
        MonoBindings.Register()
        Dim f As New fadressverwaltung
        f.Show()
        f.ToolStripButton_Add.PerformClick()
        Dim feld = Function(name As String) f.Controls.Find(name, True)(0)
        CType(feld("Per_adaidComboBox"), Windows.Forms.ComboBox).SelectedIndex = 0
        feld("PerName1TextBox").Text = "Bindung"
        feld("PerName2TextBox").Text = "Berta"
        feld("PerstrTextBox").Text = "Weg 2"
        feld("PerortTextBox").Focus()
        feld("PerortTextBox").Text = "Tippstadt"
        Dim klick = Windows.Forms.Message.Create(f.ToolStrip1.Handle, &H201, IntPtr.Zero, IntPtr.Zero)
        Windows.Forms.Application.FilterMessage(klick)
        Dim meldungen = Dialoge.Beantworte(Sub() f.ToolStripButton_Save.PerformClick())
        Assert.Empty(meldungen)
        Assert.Equal("Tippstadt", (New PersonenDataContext).tblpersonen.Single(Function(p) p.perName1 = "Bindung").perort)
        f.Dispose()
    End Sub
End Class
