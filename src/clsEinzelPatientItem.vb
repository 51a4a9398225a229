''' <summary>
''' Wraps one patient entity and turns it into display values: number, names, birth date, insurance
''' data, the current main diagnosis, cover sheet text and the referring doctor. Each getter reads
''' the stored tblPatienten again through its related records on every call, so results follow later
''' changes to the entity, and the backing fields only hold the last value returned. Diagnosis
''' values come from the current treatment cycle, the one with the latest vozDatumBeginn. The doctor
''' properties go through the private VerordnungAktuell property, which picks the latest
''' prescription in that cycle and keeps it once found.
''' </summary>
Public Class clsEinzelPatientItem

    ''' <summary>
    ''' The entity is kept as given, and its related records are only read when a getter runs, so
    ''' they must still be reachable at that time.
    ''' </summary>
    Sub New(ByVal Patient As tblPatienten)
        _patient = Patient
    End Sub

    Dim _PatientenNummer As String
    Public ReadOnly Property Nummer() As String
        Get
            _PatientenNummer = _patient.patNummerFormatiert
            Return _PatientenNummer
        End Get
    End Property
    Dim _ZuName As String
    Dim _Vorname As String
    Public ReadOnly Property Zuname() As String
        Get
            ' The surname comes from ZunameTitel of the linked person record, while Vorname below
            ' reads perName2.
            _Vorname = _patient.tblpersonen.ZunameTitel
            Return _Vorname

        End Get
    End Property
    Public ReadOnly Property Vorname() As String
        Get
            _Vorname = _patient.tblpersonen.perName2
            Return _Vorname

        End Get
    End Property
    Dim _geboren As Date
    Public ReadOnly Property geboren() As Date
        Get
            _geboren = _patient.patGeburtstag
            Return _geboren
        End Get
    End Property
    Dim _VersicherungsNummer As String
    Public ReadOnly Property VersicherungsNummer() As String
        Get
            _VersicherungsNummer = _patient.patVersichertennummer
            Return _VersicherungsNummer
        End Get
    End Property
    Dim _HauptDiagnoseICD10_Key As String
    Public ReadOnly Property HauptDiagnoseICD10_Key() As String
        Get
            ' das ist die aktuelle Hauptdiagnose, das heißt, in der aktuellen Verordnung
            _HauptDiagnoseICD10_Key = "unbekannt"
            ' Sorting the cycles by start date, newest first, makes the first entry the current
            ' cycle; with no cycles the result stays "unbekannt".
            Dim ZyklusListe = (From item In _patient.tblVerordnungsZyklen Order By item.vozDatumBeginn Descending Select item)
            If ZyklusListe.Count > 0 Then
                Dim Diagnose = ZyklusListe.FirstOrDefault.tblDiagnosenInVerordnungen

                ' Sorting descending on vdgIstHauptdiagnose puts flagged entries ahead of the
                ' rest; if none is flagged, the first diagnosis in that order is still used, and
                ' an empty list keeps "unbekannt".
                Dim DiagnoseListe As IOrderedEnumerable(Of tblDiagnosenInVerordnungen) = From item In Diagnose Order By item.vdgIstHauptdiagnose Descending

                ' Any exception while running the diagnosis query is swallowed, which leaves the
                ' default text in place.
                Try
                    If DiagnoseListe.Count > 0 Then
                        _HauptDiagnoseICD10_Key = DiagnoseListe.FirstOrDefault.vdgNummer
                    End If
                Catch ex As Exception
                End Try
            End If

            Return _HauptDiagnoseICD10_Key
        End Get
    End Property
    Dim _HauptDiagnose As String
    Public ReadOnly Property HauptDiagnose() As String
        Get
            ' das ist die aktuelle Hauptdiagnose, das heißt, in der aktuellen Verordnung
            _HauptDiagnose = "unbekannt"
            ' Uses the same selection as HauptDiagnoseICD10_Key but returns vdgText instead of
            ' vdgNummer.
            Dim ZyklusListe = (From item In _patient.tblVerordnungsZyklen Order By item.vozDatumBeginn Descending Select item)
            If ZyklusListe.Count > 0 Then
                Dim Diagnose = ZyklusListe.FirstOrDefault.tblDiagnosenInVerordnungen

                Dim DiagnoseListe As IOrderedEnumerable(Of tblDiagnosenInVerordnungen) = From item In Diagnose Order By item.vdgIstHauptdiagnose Descending

                Try
                    If DiagnoseListe.Count > 0 Then
                        _HauptDiagnose = DiagnoseListe.FirstOrDefault.vdgText
                    End If
                Catch ex As Exception
                End Try
            End If


            Return _HauptDiagnose
        End Get

    End Property
    Dim _DeckblattText As String
    Public ReadOnly Property DeckBlattText() As String
        Get
            ' patBemDeckblatt is read as RTF: loading it into a RichTextBox and reading Text drops
            ' the formatting, and the Using block disposes the control right afterwards.
            _DeckblattText = _patient.patBemDeckblatt
            Using _DeckBlattString As New System.Windows.Forms.RichTextBox
                _DeckBlattString.Rtf = _DeckblattText

                _DeckblattText = _DeckBlattString.Text
            End Using
            Return _DeckblattText
        End Get
    End Property
    Dim _interneBemerkungen As String
    Public ReadOnly Property interneBemerkungen()
        Get
            _interneBemerkungen = _patient.patKommentar
            Return _interneBemerkungen
        End Get
    End Property
    Dim _KrankenKasseName As String
    Public ReadOnly Property KrankenKasseName() As String

        Get
            _KrankenKasseName = _patient.tblKrankenkassen.gkvName
            Return _KrankenKasseName
        End Get
    End Property
    Dim _KrankenKasseStrasse As String
    Public ReadOnly Property KrankenKasseStrasse() As String

        Get
            _KrankenKasseStrasse = _patient.tblKrankenkassen.gkvStrasse
            Return _KrankenKasseStrasse
        End Get

    End Property
    Dim _KrankenKassePLZ_Ort As String

    Public ReadOnly Property KrankenKassePLZ_Ort() As String
        Get
            Dim Kasse As tblKrankenkassen = _patient.tblKrankenkassen
            ' Postal code and town are joined by one space, so gkvPLZ "10115" and gkvOrt "Berlin"
            ' give "10115 Berlin".
            _KrankenKassePLZ_Ort = Kasse.gkvPLZ & " " & Kasse.gkvOrt
            Return _KrankenKassePLZ_Ort
        End Get
    End Property
    Dim _KrankenKasseAnsprechpartner As String
    Public ReadOnly Property KrankenKasseAnsprechPartner() As String
        Get
            _KrankenKasseAnsprechpartner = _patient.tblKrankenkassen.gkvNameASP
            Return _KrankenKasseAnsprechpartner
        End Get
    End Property
    Dim _ÜberweisenderArztName As String
    Public ReadOnly Property ÜberweisenderArztName() As String
        Get
            ' The cache in VerordnungAktuell is never cleared, so when it is Nothing this field
            ' has never been set and Nothing is returned; the street and postal properties below
            ' behave the same way.
            If Not IsNothing(VerordnungAktuell) Then
                _ÜberweisenderArztName = VerordnungAktuell.tblfachdienste.tblpersonen.NameVorName
            End If

            Return _ÜberweisenderArztName
        End Get

    End Property
    Dim _ÜberweisenderArztStrasse As String
    Public ReadOnly Property ÜberweisenderArztStrasse() As String
        Get
            If Not IsNothing(VerordnungAktuell) Then
                _ÜberweisenderArztStrasse = VerordnungAktuell.tblfachdienste.tblpersonen.perstr
            End If

            Return _ÜberweisenderArztStrasse
        End Get

    End Property
    Dim _ÜberweisenderArzt_PLZ_Ort As String
    Public ReadOnly Property ÜberweisenderArzt_PLZ_Ort() As String

        Get
            If Not IsNothing(VerordnungAktuell) Then
                _ÜberweisenderArzt_PLZ_Ort = VerordnungAktuell.tblfachdienste.tblpersonen.perplz & " " & VerordnungAktuell.tblfachdienste.tblpersonen.perort
            End If

            Return _ÜberweisenderArzt_PLZ_Ort
        End Get

    End Property
    Public ReadOnly Property Todestag() As String

        Get
            ' Without a stored death date the result is the text form of the default Date value,
            ' not an empty string.
            _TodesTag = New Date()
            If _patient.patSterbedatum.HasValue Then
                _TodesTag = _patient.patSterbedatum.Value.ToShortDateString
            End If

            Return _TodesTag
        End Get
    End Property
    Dim _TodesTag As Date
    Dim _patient As tblPatienten
    ''' <summary>
    ''' Holds the current prescription once it is found; while it is Nothing, each read of
    ''' VerordnungAktuell searches again.
    ''' </summary>
    Dim _verordnungAktuell As tblVerordnungen
    Private ReadOnly Property VerordnungAktuell() As tblVerordnungen

        Get
            ' aktuellen Zyklus suchen
            If IsNothing(_verordnungAktuell) Then
                ' Within the newest cycle, the prescription with the latest voiDatumBeginn is
                ' taken; with no cycle or no prescription the result is Nothing.
                Dim aktZyklus = (From item In _patient.tblVerordnungsZyklen Order By item.vozDatumBeginn Descending).FirstOrDefault
                If Not IsNothing(aktZyklus) Then
                    ' aktuelle Verordnung suchen
                    _verordnungAktuell = (From item In aktZyklus.tblVerordnungen Order By item.voiDatumBeginn Descending).FirstOrDefault


                End If
            End If

            Return _verordnungAktuell
        End Get

    End Property

End Class
