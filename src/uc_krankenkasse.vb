' Edits a single row of tblKrankenkassen through the LINQ to SQL context db and
' TblKrankenkassenBindingSource. SetAddBindings or SetBindings creates the context if needed,
' picks the entity and binds it. The form controls then edit that entity. CheckFields validates
' the name field, and save pushes the edits, submits them and stores the resulting gkvid. Every
' handler works on the shared krankenkasse field, so one of the binding methods must run before
' save or a delete.
Imports System.Data.Linq
Imports selvolioOffice
Imports brataRa
Public Class uc_krankenkasse
    Inherits uc_detail


    ''' <summary>
    ''' Deferred query for the row whose gkvid equals Me.id; krankenkasse holds the entity currently
    ''' bound and acted on by save and both delete methods.
    ''' </summary>
    Private gkvListe As IQueryable(Of tblKrankenkassen)
    Private krankenkasse As tblKrankenkassen
    Private _nodetext As String

#Region "Implementierung der Abstracten Funktionen"

    Public Overrides Sub DeleteAdded()
        ' Schedules the row that SetAddBindings queued for insert for removal, and clears error
        ' marks left from validating that unsaved entry.
        db.tblKrankenkassen.DeleteOnSubmit(krankenkasse)
        ResetControlErrors()
    End Sub

    Public Overrides Sub DeleteExisting()
        db.tblKrankenkassen.DeleteOnSubmit(krankenkasse)
    End Sub

    Public Overrides Sub save()
        ' Ends the current edit so the last value typed into a bound control reaches the entity
        ' before SubmitChanges runs.
        TblKrankenkassenBindingSource.EndEdit()

        Try
            db.SubmitChanges()
            DBError = False
            ' Reads gkvid back after the submit, so a newly inserted row passes its
            ' database-generated key to SetID.
            Me.SetID(Me.TblKrankenkassenBindingSource.Current.gkvid)
            ResetControlErrors()
        Catch ex As ChangeConflictException
            ' DBError stays False only when UpdateTrotzKonflikt reports that the conflicting
            ' update succeeded.
            DBError = Not UpdateTrotzKonflikt(db, TblKrankenkassenBindingSource, Nothing)
        Catch ex As Exception
            DBError = True
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nihct gespeichert werden. Grund: " & vbCrLf & ex.Message)
        End Try


    End Sub

    Public Overrides Sub ClearForm()
        ' The fresh entity is bound but not passed to InsertOnSubmit, so a later SubmitChanges
        ' does not insert it.
        krankenkasse = New tblKrankenkassen
        TblKrankenkassenBindingSource.DataSource = krankenkasse
    End Sub

    Public Overrides ReadOnly Property node_text() As String
        Get
            Return Me.TblKrankenkassenBindingSource.Current.gkvName
        End Get
    End Property

    Private Sub uc_krankenkasse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' An id of 0 means no row has been loaded yet, so all controls start disabled.
        If Me.id = 0 Then
            Enable(False)
        End If
    End Sub

    Public Overrides Sub Enable(ByVal value As Boolean)
        ' Only direct children are toggled; nested controls follow their container's Enabled
        ' state.
        For Each ctl In Me.Controls
            ctl.Enabled = value
        Next
    End Sub

    Public Overrides Function CheckFields() As Boolean
        Dim blnOK As Boolean = True

        ResetControlErrors()
        CheckTextbox(Me.GkvNameTextBox)

        ' CheckTextbox fills ErrorControlsCollection, so any entry means the name field failed and
        ' the first one gets focus.
        If Not ErrorControlsCollection Is Nothing AndAlso ErrorControlsCollection.Count > 0 Then
            msg(DialogArt.Systeminformation_Ausrufezeichen, "Die Eingabe ist für diese(s) Feld(er) ist Pflicht!")
            ErrorControlsCollection(1).Focus()
            blnOK = False
        End If

        Return blnOK

    End Function

    Public Overrides Function IsChildListeDirty() As Boolean
        Return False
    End Function

    Public Overrides Function IsUngebundeneElementeDirty() As Boolean
        Return False
    End Function

    Public Sub Karte()

    End Sub

    Private Function IstUnterstreichung(ByVal CheckString As String) As Boolean
        If InStr(CheckString, "@") + InStr(CheckString, "http://") = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region "Bindings einrichten"

    Public Overrides Sub SetAddBindings()
        If db Is Nothing Then db = New PersonenDataContext
        krankenkasse = New tblKrankenkassen
        ' New entries start out active and are queued for insert on the next SubmitChanges.
        krankenkasse.gkvaktiv = True
        db.tblKrankenkassen.InsertOnSubmit(krankenkasse)
        TblKrankenkassenBindingSource.DataSource = krankenkasse

        ' Writes the SQL generated by the context to the console.
        db.Log = Console.Out
    End Sub

    Public Overrides Sub SetDefaults()

    End Sub

    Public Overrides Sub SetBindings()
        If db Is Nothing Then db = New PersonenDataContext
        gkvListe = From k In db.tblKrankenkassen _
                   Where k.gkvid = Me.id _
                   Select k
        ' Executes the query; gkvid is the filter key, so at most the first match is bound.
        krankenkasse = gkvListe.FirstOrDefault
        Me.SetID(krankenkasse.gkvid)
        TblKrankenkassenBindingSource.DataSource = krankenkasse
        db.Log = Console.Out

    End Sub

    Public Overrides Sub SetToolTipps()
        Dim tooltip As New ToolTip
        tooltip.IsBalloon = True
        tooltip.UseAnimation = True
        tooltip.UseFading = True

    End Sub

#End Region

    Public Overrides Sub InitControl()

    End Sub


    Private Sub GkvURLLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles GkvURLLinkLabel.LinkClicked
        Dim uri As String = "http://"
        If Me.GkvURLTextBox.Text.Contains(uri) OrElse Me.GkvURLTextBox.Text.Contains("https://") Then
            System.Diagnostics.Process.Start(Me.GkvURLTextBox.Text)
        Else
            System.Diagnostics.Process.Start(uri & Me.GkvURLTextBox.Text)
        End If
    End Sub

    Private Sub GkvEmailLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles GkvEmailLinkLabel.LinkClicked
        Dim uri As String = "mailto:"
        ' The mail client is started through a mailto: URI, and the prefix is added only when it
        ' is missing.
        If Me.GkvEmailTextBox.Text.Contains(uri) Then
            System.Diagnostics.Process.Start(Me.GkvEmailTextBox.Text)
        Else
            System.Diagnostics.Process.Start(uri & Me.GkvEmailTextBox.Text)
        End If
    End Sub

    Private Sub GkvEmailASPLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles GkvEmailASPLinkLabel.LinkClicked
        Dim uri As String = "mailto:"
        If Me.GkvEmailASPTextBox.Text.Contains(uri) Then
            System.Diagnostics.Process.Start(Me.GkvEmailASPTextBox.Text)
        Else
            System.Diagnostics.Process.Start(uri & Me.GkvEmailASPTextBox.Text)
        End If
    End Sub

    Public Overrides Sub FillUnboundControls()
    End Sub
    Private PostfachWarntext As String = "Bitte füllen Sie dieses Feld nur aus, wenn eine zusätzliche Posfachadresse angegeben werden soll. Ansonsten bitte die normale PLZ- und Orts- und Straßenangabe für das Postfach benutzen"
End Class
