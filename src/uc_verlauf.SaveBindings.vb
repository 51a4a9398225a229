' Loads, filters, creates and saves tblVerlauf entries for the patient in _patid, all through
' TblVerlaufBindingSource. SetBindings builds a query newest-first, narrows it step by step,
' stores its first row in _verlauf and binds the result; SetvlfFilter sets _vlfid and _isFilter
' and then calls it. SetAddBindings builds a new entry, taking values from the current grouped
' entry when the Teilnehmer tab is open, and queues it for insert. save runs CheckFields before
' SubmitChanges and only then saves the three child controls. _verlauf is the shared current
' entry: SetBindings and SetAddBindings set it, and SetCommonBindings, SetKilometers and
' CheckActualTimesForRB read it.
Option Strict Off
Option Explicit On

Imports selvolioOffice
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports selvolio
Imports Binarymission.BinaryToolTip
Imports Binarymission.BinaryPowerTabStrip
Imports Binarymission.BinaryExtendedText.ExtendedText


Partial Public Class uc_verlauf
    Inherits uc_detail

#Region "Funktionen"
    Public Overrides Sub save()

        ' EndEdit pushes pending control edits into the bound object, so that CheckFields and
        ' SubmitChanges both see the values the user typed.
        TblVerlaufBindingSource.EndEdit()
        If CheckFields() Then
            Dim verl As New tblVerlauf()
            If Me.TblVerlaufBindingSource.Count > 0 Then
                verl = CType(Me.TblVerlaufBindingSource.Current, tblVerlauf)
                ' Late-bound access, allowed by Option Strict Off, that stamps the current entry
                ' with _patid before submitting.
                Me.TblVerlaufBindingSource.Current.vlf_patid = Me._patid
            End If
            Try
                db.SubmitChanges()
                DBError = False
                CheckAddItemTooltip()
                ' The child controls are saved only after the main submit succeeds, so if it
                ' throws, none of the three is saved.
                ucAngehoerige.save()
                Ucpatientenbetreuung.save()
                UcExterneLeistungen.save()
            Catch ex As ChangeConflictException
                ' On a change conflict, DBError is the negation of what UpdateTrotzKonflikt
                ' returns, and the child saves are skipped.
                DBError = Not ahoTools.UpdateTrotzKonflikt(db, TblVerlaufBindingSource, Nothing)
            Catch ex As Exception
                DBError = True
                ahoTools.msg(ahoTools.DialogArt.Systeminformation_Ausrufezeichen, "Leider konnten Ihre Daten nicht gespeichert werden. Grund: " & vbCrLf & ex.Message)
            End Try
        End If
    End Sub
    Public Overrides Sub ClearForm()
        Me.TblVerlaufBindingSource.DataSource = Nothing
    End Sub
    Public Overrides Sub SetBindings()
        Dim bisDatum As Date
        ' The context is created on first use and then reused by every later query in this class.
        If db Is Nothing Then db = New PersonenDataContext

        ' The query is deferred: each Count or FirstOrDefault below runs it against the database
        ' again.
        Me._verlaufListe = (From b In db.tblVerlauf Where b.vlf_patid = _patid Order By b.vlfDatumVon Descending).Select(Function(b) b)
        ' With no entries the binding source is emptied; the navigator buttons keep their previous state.
        If _verlaufListe.Count = 0 Then
            Me.TblVerlaufBindingSource.DataSource = _verlaufListe
            Exit Sub
        End If
        ' Keeps ungrouped entries and only the head of each group. With vlf_gvlid 5 and
        ' vlfGruppenSortierung 0, 1 and 2, only the row with 0 stays.
        _verlaufListe = _verlaufListe.Where(Function(x) x.vlf_gvlid Is Nothing Or (x.vlfGruppenSortierung IsNot Nothing AndAlso x.vlfGruppenSortierung = 0))
        If _isFilter Then
            ' Reduces the list to the one id from SetvlfFilter. If nothing matches, the exit
            ' leaves the binding source and navigator buttons as they were.
            _verlaufListe = _verlaufListe.Where(Function(b) b.vlfid = Me._vlfid)
            If _verlaufListe.Count = 0 Then Exit Sub
        End If

        _verlauf = _verlaufListe.FirstOrDefault

        ' Sets the upper date limit to the picker value when it is checked, otherwise to now, so
        ' entries dated in the future stay hidden by default.
        If Me.DatumFilterBis.Checked Then
            bisDatum = Me.DatumFilterBis.Value
        Else
            bisDatum = Now
        End If
        '11.3.17 : ähnliche Peronenfilterung nach Datum wie in den Verwaltungen: 
        _verlaufListe = _verlaufListe.Where(Function(b) b.vlfDatumVon.Value <= bisDatum)
        ' The search term filters descriptions only when the box has text. An empty box leaves the
        ' list unchanged.
        If Me.TextBoxSuchbegriff.TextLength > 0 Then
            _verlaufListe = _verlaufListe.Where(Function(p) p.vlfBeschreibung.Contains(TextBoxSuchbegriff.Text))
        End If
        Dim verlaufstliste As List(Of tblVerlauf) = _verlaufListe.ToList

        ' Taken after all filters, so _verlauf is the newest entry that is actually displayed, or
        ' Nothing when the filters removed every row.
        _verlauf = _verlaufListe.FirstOrDefault
        SetCommonBindings() 'die Menge zwischen Teilnehmer(=Tab0) und Verlauf(=besondere Tab-Bindings), die klar für Aktuell angelegt wird


        If Not _verlauf Is Nothing Then

            'Jede Beschreibung wird hier aus Sicherheitsgründen abgefragt und nicht in die Textbox geladen, 
            'wenn sie verdächtig ist, RTF enthält.
            'ansonsten geht die Suchfunktion in der Verlaufsliste am Ende kaputt. (Fehler vor dem 6.6.16 war falsch als Ursache vermutet)
            '7.2.17 Umstellung der Textboxen des Modultextes auf ExtendedTextBoxen 
            If Not _verlauf.vlfBeschreibung Is Nothing Then
                ' If the description is null, empty or carries the RTF marker, the TextBox is left
                ' untouched and keeps its previous text.
                If _verlauf.vlfBeschreibung.Length > 0 Then
                    If Not _verlauf.vlfBeschreibung.Contains("\rtf1\ansi") Then
                        Me.UcRTFTextBoxBeschreibung.TextBox.Text = _verlauf.vlfBeschreibung
                    End If
                End If
            End If
            '23.11.15: Zuordnung der Bindigns bei Leerung der Controls und Laden der Seite eliminieren
            '   => auch in ClearDetails am Ende
            SetMitarbeiterLeistungen(False)
        End If
        '16.5.17 für filter:
        Me.TblVerlaufBindingSource.DataSource = _verlaufListe

        ' MoveFirst makes the newest entry current, matching _verlauf.
        Me.TblVerlaufBindingSource.MoveFirst()

        ' Nothing in this class resets _isFilter, so after SetvlfFilter, adding, deleting and the
        ' assistant stay disabled on every later SetBindings.
        If _isFilter Then
            Me.BindingNavigatorDeleteItem.Enabled = False
            Me.BindingNavigatorAddNewItem.Enabled = False
            Me.TSBBesprechungsAssistent.Enabled = False
        Else
            Me.BindingNavigatorDeleteItem.Enabled = True
            Me.BindingNavigatorAddNewItem.Enabled = True
            Me.TSBBesprechungsAssistent.Enabled = True
        End If
    End Sub
    Public Sub SetvlfFilter(vlfid As Integer)
        _vlfid = vlfid
        _isFilter = True
        SetBindings()
    End Sub
    ''' <summary>
    ''' Binds the Leistungen grid ordered by lsttext, hands the patient's tblVerlaufPatient rows to
    ''' UcMedidata, and limits the staff list to people active on the entry's day.
    ''' </summary>
    Private Sub SetCommonBindings()
        'Tab Leistungen
        Me.TblLeistungenBindingSourceGrid.DataSource = From x In db.tblleistungen Order By x.lsttext

        'Medidata-Tab falls medidata-Tab den Beschreibungsinhalt aufnimmt.
        If _verlauf IsNot Nothing Then
            Me.UcMedidata.VerlaufPatientListe = _verlauf.tblPatienten.tblVerlaufPatient
        Else
            Me.UcMedidata.VerlaufPatientListe = Nothing
        End If

        ' A staff member stays in the list when mitaktivab falls on or before the entry's day and
        ' mitaktivbis is null or not earlier than that day's midnight. If the entry has no start
        ' date, today is used.
        If _patid > 0 AndAlso Not _verlauf Is Nothing Then
            Dim abw As Date
            If _verlauf.vlfDatumVon.HasValue = False Then
                abw = Now.Date
            Else
                abw = _verlauf.vlfDatumVon.Value.Date
            End If
            '23.3.18: mitaktiv bis: nur eintragen, wenn kleiner heute 
            Me.ViwMitabeiterBindingSource.DataSource = From m In db.viwMitabeiter
                                        Where m.mitaktivab.Date <= abw.Date AndAlso (m.mitaktivbis >= abw Or m.mitaktivbis Is Nothing)
                                        Order By m.perName1
            '17.10..16: um Rücksprung im Meldungstext wieder vollständige Liste zu zaubern
            Me.cbMitarbeiter.Refresh()
        End If
        ' Writes the SQL generated by the context to console output.
        db.Log = Console.Out
    End Sub
    ''' <summary>
    ''' The new entry starts at now with zero times, unless its values are taken over from a grouped
    ''' entry.
    ''' </summary>
    Public Overrides Sub SetAddBindings()
        Dim gvlid As Integer = 0

        Dim leistid As Integer = 0
        Dim VonZeit As Date = Now
        Dim BisZeit As Date = Now
        Dim haus As Boolean = False
        Dim zeitang As Decimal = New Decimal()
        Dim zeitpat As Decimal = New Decimal()
        Dim zeitsys As Decimal = New Decimal()
        Dim istrufbe As Boolean = False
        Dim gvlsort As Integer = 0

        'Hier Teilnehmertexte einfügen, falls letzter Eintrag in Teilnehmerliste dieser gruppierte Verlaufseintrag war.
        If Me.TCLeistungen.SelectedTab.Name = "TabPageTeilnehmer" Then
            ' Values are taken over only when the Teilnehmer tab is selected and the current entry
            ' belongs to a group.
            If Me._verlauf IsNot Nothing AndAlso Me._verlauf.vlf_gvlid IsNot Nothing Then
                Dim vvv As tblVerlauf = Me._verlauf
                leistid = vvv.vlf_lstID

                gvlid = CType(vvv.vlf_gvlid, Integer)
                ' The new group member goes after the highest existing sort value: a group holding
                ' 0, 1 and 2 gets 3.
                gvlsort = (From v As tblVerlauf In db.tblVerlauf Where v.vlf_gvlid = gvlid Select v.vlfGruppenSortierung).Max + 1

                VonZeit = vvv.vlfDatumVon
                BisZeit = vvv.vlfDatumBis
                haus = vvv.vlfHausbesuch
                zeitang = vvv.vlfZeitAngehoerige
                zeitpat = vvv.vlfZeitPatient
                zeitsys = vvv.vlfZeitSystemisch
                vvv = Nothing
            End If
        End If

        _verlauf = New tblVerlauf()
        With _verlauf
            .vlf_mitid = 0
            .vlf_lstID = leistid
            .vlfDatumVon = VonZeit
            .vlfDatumBis = BisZeit
            .vlfHausbesuch = haus
            .vlfFahrtZeit = 0
            .vlfKilometer = 0
            .vlfZeitAngehoerige = zeitang
            .vlfZeitPatient = zeitpat
            .vlfZeitSystemisch = zeitsys
            .vlfIstRufBereitschaft = istrufbe
            ' gvlid 0 means no group, so both group fields become null and the entry counts as
            ' ungrouped in SetBindings.
            .vlf_gvlid = CType(IIf(gvlid = 0, Nothing, gvlid), Integer?)
            .vlfGruppenSortierung = CType(IIf(gvlid = 0, Nothing, gvlsort), Integer?)
            'neueVerlaufZeile dem passenden Patienten zuordnen (Problem seit 28.6.2012)
            Dim pat As tblPatienten = (From p As tblPatienten In db.tblPatienten
                    Where p.patid = _patid Select p).FirstOrDefault()
            ' The patient link is set only when a tblPatienten row with _patid exists.
            If Not pat Is Nothing Then _verlauf.tblPatienten = pat

        End With
        With Me.TblVerlaufBindingSource
            ' The entry is added to the end of the list and also registered with InsertOnSubmit,
            ' so SubmitChanges inserts it. MoveLast then makes it current.
            .Insert(Me.TblVerlaufBindingSource.Count, _verlauf)
            'Quick-Fix 25.6. 16: Speicherversuch bei Neuanlagee im verlauf ohne dass es im Objeckt DB angemeldet ist (seit Einf. brataRa.UdpateTrotzKonflikt)
            'Dies kann ausgehend von DB passieren. Kann auch sein, dass sie Existeniz erst durch AcceptChanges aufgehoben wird (das ja ansonsten bei jedem SubmitChanges statt findet)
            db.tblVerlauf.InsertOnSubmit(_verlauf)
            .MoveLast()
        End With

        '23.11.15: Bindings nicht anfassen, falls auf Leistungen gehwechselt wird. Sonst ist er auftauchende Negativeintrag verloren.Was immer gut war die Besprechungsanzahl zu retten?
        If Me.TCLeistungen.SelectedTab.Name = "TabPageLeistungen" Then
            SetCommonBindings()
        End If
        Try
            ' Clears the staff selection. Any exception is ignored.
            Me.cbMitarbeiter.SelectedIndex = -1
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Reads perKilometer from the patient's person, using pat_peridMomentan when it is above 0 and
    ''' pat_perid otherwise. The value is written only when the current entry still has 0 km, and
    ''' the entry is then marked as a house visit. With no patient, no person or no value, 0 is
    ''' written and the house-visit flag is still set.
    ''' </summary>
    Private Sub SetKilometers()
        Dim weglenge As Double = 0
        Dim pats = From p As tblPatienten In db.tblPatienten Where p.patid = _patid
        If pats.Count > 0 Then
            Dim personId As Integer
            With pats.FirstOrDefault
                personId = .pat_perid
                If .pat_peridMomentan > 0 Then
                    personId = CType(.pat_peridMomentan, Integer)
                End If
            End With
            Dim pers = From per As tblpersonen In db.tblpersonen Where per.perid = personId Select per
            If pers.Count > 0 Then
                If pers.FirstOrDefault.perKilometer.HasValue Then
                    weglenge = pers.FirstOrDefault.perKilometer.Value 'Getmöglicherweise schon angezeigten HE-Eintrag übernehmen
                End If
            End If
        End If
        If Me.TblVerlaufBindingSource.Current IsNot Nothing AndAlso TblVerlaufBindingSource.Current.vlfKilometer = 0 Then
            Me.TblVerlaufBindingSource.Current.vlfKilometer = CType(weglenge, Decimal)
            Me.TblVerlaufBindingSource.Current.vlfHausbesuch = True
            _verlauf.vlfHausbesuch = True
            _verlauf.vlfKilometer = CType(weglenge, Decimal)
        End If
    End Sub
    Public Overrides Function CheckFields() As Boolean
        ' An empty binding source has nothing to check and passes.
        If Me.TblVerlaufBindingSource.Count = 0 Then Return True
        Return CheckActualTimesForRB()
    End Function
    ''' <summary>
    ''' Returns True when the check is switched off or the on-call flag is already set, and False
    ''' when there is no current entry.
    ''' </summary>
    Private Function CheckActualTimesForRB() As Boolean
        Dim antwort As Boolean = True
        If Not Defaults.IstArbeitszeitPrüfung Then Return True 'Schranke deaktivert
        If _verlauf Is Nothing Then Return False
        If _verlauf.vlfIstRufBereitschaft.GetValueOrDefault Then Return True

        Dim isl As Boolean = False
        With _verlauf
            'Test platzieren, ob Arbeitszeiten gleichzeitig gesetzt sind.
            If .vlfDatumVon.Value.DayOfWeek = DayOfWeek.Saturday Or .vlfDatumVon.Value.DayOfWeek = DayOfWeek.Sunday Then
                isl = True
            ' These are string comparisons of TimeOfDay text such as "07:45:00" against the
            ' Defaults strings. With ArbeitStart "08:00", a 07:45 start compares as smaller and
            ' counts as outside core hours.
            ElseIf .vlfDatumVon.Value.TimeOfDay.ToString < Defaults.ArbeitStart Then
                isl = True
            ElseIf .vlfDatumBis.TimeOfDay.ToString > Defaults.ArbeitEnde Then
                isl = True
            End If
            If isl Then
                ' Cancel blocks the save and says so. No keeps the entry unchanged. Yes sets the
                ' on-call flag, which is then saved by the following SubmitChanges.
                Select Case DirectCast(ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein_Abbruch, _
                                      "Sie haben Arbeitszeiten eingetragen, die ausßerhalb Ihrer Kernarbeitszeiten (Mo-Fr " & Defaults.ArbeitStart & "-" & Defaults.ArbeitEnde & ")" & _
                                      " eingetragen, ohne das Rufbereitschaftskennzeichen zu setzen. Soll das Rufbereitschaftkennzeichen jetzt gesetzt werden?"), Windows.Forms.DialogResult)
                    Case Windows.Forms.DialogResult.Cancel
                        antwort = False
                        ahoTools.msg(ahoTools.DialogArt.Benutzerinformation, "Daten werden nicht gespeichert.")
                    Case Windows.Forms.DialogResult.No
                        antwort = True
                    Case Windows.Forms.DialogResult.Yes
                        .vlfIstRufBereitschaft = True
                        antwort = True
                End Select
            End If
        End With

        Return antwort
    End Function

#End Region

End Class
