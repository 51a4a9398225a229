Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

''' <summary>
''' Shared helpers of the forms and user controls: messages, field checks, display names, the
''' handling of change conflicts and the protocol of medication changes.
''' </summary>
Module ahoTools

    ''' <summary>
    ''' The kind of a message decides its buttons, its icon and its title.
    ''' </summary>
    Enum DialogArt
        Systeminformation
        Systeminformation_Kritisch
        Systeminformation_Ausrufezeichen
        Benutzerinformation
        Nachfrage_Ja_Nein
        Nachfrage_Ja_Nein_Abbruch
        Sicherheitsnachfrage_Ja_Nein
        Loeschanfrage
        Aenderungsanfrage
    End Enum

    ''' <summary>
    ''' Holds the id of a list entry, e.g. the staff member behind a check box.
    ''' </summary>
    Public Class Hilfsobject
        Public ItemIDval As Integer
    End Class

    ''' <summary>
    ''' Marks the controls that failed the last field check; CheckFields reads ErrorControlsCollection.
    ''' </summary>
    Private ErrorAnzeige As New ErrorProvider

    ''' <summary>
    ''' Shows a message of the given kind. Questions answer Yes, No or Cancel; an empty text for a
    ''' delete or change question gives its standard text.
    ''' </summary>
    Public Function msg(Optional ByVal Art As DialogArt = DialogArt.Benutzerinformation, Optional ByVal Text As String = "") As MsgBoxResult
        Dim Stil As MsgBoxStyle
        Dim Titel As String = "Information"
        Select Case Art
            Case DialogArt.Systeminformation
                Stil = MsgBoxStyle.OkOnly Or MsgBoxStyle.Information
                Titel = "Systeminformation"
            Case DialogArt.Systeminformation_Kritisch
                Stil = MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical
                Titel = "Systeminformation"
            Case DialogArt.Systeminformation_Ausrufezeichen
                Stil = MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation
                Titel = "Systeminformation"
            Case DialogArt.Benutzerinformation
                Stil = MsgBoxStyle.OkOnly Or MsgBoxStyle.Information
                Titel = "Information"
            Case DialogArt.Nachfrage_Ja_Nein
                Stil = MsgBoxStyle.YesNo Or MsgBoxStyle.Question
                Titel = "Nachfrage"
            Case DialogArt.Nachfrage_Ja_Nein_Abbruch
                Stil = MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question
                Titel = "Nachfrage"
            Case DialogArt.Sicherheitsnachfrage_Ja_Nein
                Stil = MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2
                Titel = "Sicherheitsnachfrage"
            Case DialogArt.Loeschanfrage
                Stil = MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2
                Titel = "Löschen"
                If Text.Length = 0 Then Text = "Wollen Sie diesen Datensatz wirklich löschen?"
            Case DialogArt.Aenderungsanfrage
                Stil = MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question
                Titel = "Änderungen"
                If Text.Length = 0 Then Text = "Es wurden Änderungen vorgenommen. Sollen diese gespeichert werden?"
        End Select
        Return MsgBox(Text, Stil, Titel)
    End Function

    ''' <summary>
    ''' Joins two name parts with the separator, or gives the first alone when the second is empty.
    ''' </summary>
    Public Function MakeNodeText(ByVal Teil1 As String, ByVal Trenner As String, ByVal Teil2 As String) As String
        If String.IsNullOrEmpty(Teil2) Then Return "" & Teil1
        Return Teil1 & Trenner & Teil2
    End Function

    ''' <summary>
    ''' The name of a person as the trees show it: for a natural person (adaid 1) "Title Name1,
    ''' Name2", for any other address Name1 alone.
    ''' </summary>
    Public Function GetShowNameByPerson(ByVal Person As tblpersonen) As String
        If Person Is Nothing Then Return ""
        If Person.per_adaid = 1 Then
            Dim Name As String = Person.perName1
            If Person.tbltitel IsNot Nothing Then Name = Person.tbltitel.titname & " " & Name
            Return MakeNodeText(Name, ", ", Person.perName2)
        End If
        Return MakeNodeText(Person.perName1, "", "")
    End Function

    ''' <summary>
    ''' Appends Zusatz to Name with the separator when Zusatz holds text.
    ''' </summary>
    Public Function ExtendNamesIfNotEmpty(ByVal Name As String, ByVal Zusatz As String, ByVal Trenner As String) As String
        If String.IsNullOrEmpty(Zusatz) Then Return Name
        If String.IsNullOrEmpty(Name) Then Return Zusatz
        Return Name & Trenner & Zusatz
    End Function

    Public Function HauptTelefonNummer(ByVal Person As tblpersonen) As String
        If Person Is Nothing Then Return ""
        Return "" & Person.Telefon
    End Function

    ''' <summary>
    ''' The last moment of the given day.
    ''' </summary>
    Public Function SetToDayEnd(ByVal Datum As Date) As Date
        Return Datum.Date.AddDays(1).AddSeconds(-1)
    End Function

    ''' <summary>
    ''' Clears the marks of the last field check.
    ''' </summary>
    Public Sub ResetControlErrors()
        ErrorAnzeige.Clear()
        ErrorControlsCollection = New Collection
    End Sub

    ''' <summary>
    ''' Marks an empty text box as a required field and adds it to ErrorControlsCollection.
    ''' </summary>
    Public Function CheckTextbox(ByVal Feld As Control) As Boolean
        If ErrorControlsCollection Is Nothing Then ErrorControlsCollection = New Collection
        If Feld.Text.Trim.Length = 0 Then
            ErrorAnzeige.SetError(Feld, "Pflichtfeld")
            ErrorControlsCollection.Add(Feld)
            Return False
        End If
        ErrorAnzeige.SetError(Feld, "")
        Return True
    End Function

    ''' <summary>
    ''' After a change conflict the user decides: Yes writes the own values over the other user's,
    ''' No takes the values from the database. True when the own values were saved.
    ''' </summary>
    Public Function UpdateTrotzKonflikt(ByVal db As DataContext, ByVal bs As BindingSource, ByVal ex As Exception) As Boolean
        If msg(DialogArt.Sicherheitsnachfrage_Ja_Nein, "Diese Daten wurden inzwischen von einem anderen Benutzer geändert." & vbCrLf & _
               "Wollen Sie Ihre Änderungen trotzdem speichern?") = MsgBoxResult.Yes Then
            Try
                db.ChangeConflicts.ResolveAll(RefreshMode.KeepCurrentValues)
                db.SubmitChanges()
                Return True
            Catch exc As Exception
                msg(DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & exc.Message)
            End Try
        End If
        db.ChangeConflicts.ResolveAll(RefreshMode.OverwriteCurrentValues)
        If bs IsNot Nothing Then bs.ResetBindings(False)
        Return False
    End Function

    ''' <summary>
    ''' Writes each insert, update and delete of a submitted change set into
    ''' tblChangesInMedikaments. A deleted dose row is described by the time in ZeitenNachID and
    ''' the drug in MedikamenteNachID, both keyed by its mzdid, since its parents may be gone.
    ''' </summary>
    Public Sub writeChanges(ByVal cs As ChangeSet, ByVal patid As Integer, ByVal ZeitenNachID As Collection, ByVal MedikamenteNachID As Collection)
        If cs Is Nothing Then Exit Sub
        Dim pdc As New PersonenDataContext
        Dim Arten() As IList(Of Object) = {cs.Inserts, cs.Updates, cs.Deletes}
        Dim Texte() As String = {"Neu: ", "Geändert: ", "Gelöscht: "}
        For i As Integer = 0 To 2
            For Each entity As Object In Arten(i)
                Dim Text As String = Texte(i) & BeschreibeEntity(entity, ZeitenNachID, MedikamenteNachID)
                Dim pid As Integer = GetPatID(entity, patid)
                If pid = 0 Then Continue For
                pdc.tblChangesInMedikaments.InsertOnSubmit(New tblChangesInMedikaments With { _
                    .mch_patid = pid, .mchChanges = Text, .mchChangesClass = i + 1, _
                    .mchuser = PallicareUser.UserName, .mchuserChangeDate = Now, _
                    .mchGeloescht = If(i = 2, entity.GetType.Name, Nothing)})
            Next
        Next
        pdc.SubmitChanges()
    End Sub

    Private Function BeschreibeEntity(ByVal entity As Object, ByVal ZeitenNachID As Collection, ByVal MedikamenteNachID As Collection) As String
        Dim Teile As New List(Of String)
        Dim Schluessel As String = Nothing
        For Each p As PropertyInfo In entity.GetType.GetProperties
            Dim col As ColumnAttribute = p.GetCustomAttributes(GetType(ColumnAttribute), True).FirstOrDefault
            If col Is Nothing Then Continue For
            Dim Wert As Object = p.GetValue(entity, Nothing)
            If col.IsPrimaryKey Then Schluessel = CStr(Wert)
            If Wert IsNot Nothing AndAlso Not col.IsPrimaryKey AndAlso Not p.Name.Contains("_") Then
                Teile.Add(p.Name & "=" & Wert.ToString)
            End If
        Next
        Dim Text As String = entity.GetType.Name & " " & String.Join(", ", Teile.ToArray)
        If Schluessel IsNot Nothing Then
            If MedikamenteNachID IsNot Nothing AndAlso MedikamenteNachID.Contains(Schluessel) Then Text = MedikamenteNachID(Schluessel) & " - " & Text
            If ZeitenNachID IsNot Nothing AndAlso ZeitenNachID.Contains(Schluessel) Then Text = ZeitenNachID(Schluessel) & " Uhr: " & Text
        End If
        Return Text
    End Function

    ''' <summary>
    ''' The patient of an entity from its ..._patid column, else the given id.
    ''' </summary>
    Private Function GetPatID(ByVal entity As Object, ByVal patid As Integer) As Integer
        Dim p As PropertyInfo = entity.GetType.GetProperties.FirstOrDefault(Function(x) x.Name.ToLower.EndsWith("_patid"))
        If p IsNot Nothing Then
            Dim Wert As Object = p.GetValue(entity, Nothing)
            If Wert IsNot Nothing AndAlso CInt(Wert) > 0 Then Return CInt(Wert)
        End If
        Return patid
    End Function

    ''' <summary>
    ''' Counts the medications (Dauer-, Bedarfs-, Pumpen- and Krisenmedikation) not yet approved by
    ''' a doctor and, with Anzeigen, lists them per patient.
    ''' </summary>
    Public Function NotComittedMedikaments(ByVal Anzeigen As Boolean) As Integer
        Dim pdc As New PersonenDataContext
        Dim PatIDs As New List(Of Integer)
        PatIDs.AddRange(From m In pdc.tblDauerMedikationen Where m.mddGenehmigtDatum Is Nothing Select m.mdd_patid)
        PatIDs.AddRange(From m In pdc.tblBedarfsMedikationen Where m.mdbGenehmigtDatum Is Nothing Select m.mdb_patid)
        PatIDs.AddRange(From m In pdc.tblPumpen Where m.pmpGenehmigtDatum Is Nothing Select m.pmp_patid)
        PatIDs.AddRange(From m In pdc.tblKrisenplan Where m.krpGenehmigtDatum Is Nothing Select m.krp_patid)
        If Anzeigen AndAlso PatIDs.Count > 0 Then
            Dim Text As String = "Nicht genehmigte Medikationen:" & vbCrLf
            For Each g In PatIDs.GroupBy(Function(x) x)
                Dim Person As tblpersonen = (From p In pdc.tblPatienten Where p.patid = g.Key Select p.tblpersonen).FirstOrDefault
                Text &= GetShowNameByPerson(Person) & ": " & g.Count & vbCrLf
            Next
            msg(DialogArt.Benutzerinformation, Text)
        End If
        Return PatIDs.Count
    End Function

    ''' <summary>
    ''' True when a pump was changed by someone who is not a doctor and is not yet approved.
    ''' </summary>
    Public Function IsPumpeDirty(ByVal Pumpe As tblPumpen) As Boolean
        Return Pumpe IsNot Nothing AndAlso Pumpe.pmpid > 0 AndAlso Not Pumpe.pmpGenehmigtDatum.HasValue
    End Function

    ''' <summary>
    ''' True when a saved medication is not approved by a doctor or one of its doses differs from
    ''' the approved dose.
    ''' </summary>
    Public Function IsMedikamentDirty(ByVal Medikament As tblDauerMedikationen) As Boolean
        If Medikament Is Nothing OrElse Medikament.mddid = 0 Then Return False
        Return Not Medikament.mddGenehmigtDatum.HasValue OrElse _
            Medikament.tblDauerMedikationenZeitplanDosis.Any(Function(x) x.mzdDosis <> x.mzdDosisOld)
    End Function

    ''' <summary>
    ''' One check box of a list: Index gives its row, Oben the top margin, Zeilenabstand the row
    ''' height and Links the left margin inside a container of the given width.
    ''' </summary>
    Public Function CheckBoxListItem(ByVal Text As String, ByVal Name As String, ByVal Richtung As RightToLeft, ByVal Links As Integer, ByVal ID As Integer, ByVal Index As Integer, _
                                     ByVal Breite As Integer, ByVal Oben As Integer, ByVal Zeilenabstand As Integer, ByVal Hoehe As Integer, ByVal Checked As Boolean) As CheckBox
        Return New CheckBox With {.Text = Text.Replace(vbCrLf, " ").Trim, .Name = Name, .RightToLeft = Richtung, .Tag = ID, _
                                  .Location = New Point(Links, Oben + Index * Zeilenabstand), .Size = New Size(Breite - 2 * Links, Hoehe), .Checked = Checked}
    End Function

    ''' <summary>
    ''' Shows the address on a map in fKarte.
    ''' </summary>
    Public Sub GoogleMaps(ByVal Ort As String, ByVal Strasse As String)
        Dim f As New fKarte
        f.url = "https://maps.google.de/maps?q=" & Uri.EscapeDataString(Strasse & ", " & Ort)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows a form of the kind T (e.g. an fpflege maintenance form), or brings an open form of
    ''' the same type to the front instead.
    ''' </summary>
    Public Sub Show_Form(Of T As Form)(ByVal Inhalt As T)
        For Each f As Form In Application.OpenForms
            If f.GetType Is Inhalt.GetType Then
                f.Activate()
                Exit Sub
            End If
        Next
        Inhalt.Show()
    End Sub

    ''' <summary>
    ''' Fills the display text (number and text) of the ICD catalogue where it is still empty; runs
    ''' once, before parameter ICD_EINGELESEN is written.
    ''' </summary>
    Public Sub ExpandICDNummern()
        Dim pdc As New PersonenDataContext
        pdc.ExecuteCommand("Update icd10_2010 set icdAnzeige = icdNummer + ' ' + icdText where icdAnzeige is null")
    End Sub

End Module
