' Two classes turn database rows into display and history data. clsMedikationsverlauf takes a
' snapshot of each long-term medication when it is built and stores it in a Collection keyed by
' the medication id. CheckVerlaufMedikament later compares an edited medication with that
' snapshot. If the user agrees, it adds a history row to the medication and replaces the snapshot
' with the current state. clsPatient wraps one patient row. Its constructor fills the prescription
' fields once, while most other properties read the patient row again on every access.
Imports System.Data.Linq
Imports dradedor.clsPersistenceManager
Public Class clsMedikationsverlauf
    ''' <summary>
    ''' Holds the history row built in the last pass of CreateVerlauf; each row is also stored in
    ''' the collection below.
    ''' </summary>
    Private _OldDauerMedikationVerlauf As tblDauermedikationVerlauf
    ''' <summary>
    ''' Snapshots keyed by the medication id as a string; CheckVerlaufMedikament looks up entries
    ''' with that same key form.
    ''' </summary>
    Private _OldDauerMedikationVerlaufCol As New Collection
    Private _MedikamentListe As IQueryable(Of tblDauerMedikationen)
    ''' <summary>
    ''' Holds the schedule part of the last SerializeZeitplan call; the SerializedZeitplan property
    ''' exposes it.
    ''' </summary>
    Private _SerializedZeitplan As String

    Sub New(ByVal DauermedikationListe As IQueryable(Of tblDauerMedikationen))
        _MedikamentListe = DauermedikationListe
        ' A Nothing list is kept, but no snapshots are built, so every later lookup finds nothing.
        If Not DauermedikationListe Is Nothing Then
            CreateVerlauf(DauermedikationListe)
        End If

    End Sub

    'Gets a list of all medicamants of the patient
    Public Sub CreateVerlauf(ByVal mzd As IQueryable(Of tblDauerMedikationen))
        For Each md In mzd
            _OldDauerMedikationVerlauf = New tblDauermedikationVerlauf

            With _OldDauerMedikationVerlauf
                .mdv_mddid = md.mddid
                .mdvName = If(md.mddName Is Nothing, "", md.mddName)
                .mdvuser = If(md.mdduser Is Nothing, "", md.mdduser)
                .mdvGeneric = If(md.mddGeneric Is Nothing, "", md.mddGeneric)
                .mdvuserChangeDate = md.mdduserChangeDate
                .mdvGenehmigtDatum = md.mddGenehmigtDatum
                .mdvuserGenehmigt = If(md.mdduserGenehmigt Is Nothing, "", md.mdduserGenehmigt)
                .mdvDosis = If(md.mddDosis Is Nothing, "", md.mddDosis)
                .mdvTagesDosis = md.mddTagesDosis
                .mdvAnzahlDarreichung = If(md.mddAnzahlDarreichung Is Nothing, "", md.mddAnzahlDarreichung)
                .mdvAnlassAenderung = If(md.mddAnlassAenderung Is Nothing, "", md.mddAnlassAenderung)
                .mdvZeitplan = SerializeZeitplan(md.tblDauerMedikationenZeitplanDosis)
            End With
            ' Collection.Add throws if the key already exists, so the same medication id can
            ' appear only once in the list.
            _OldDauerMedikationVerlaufCol.Add(_OldDauerMedikationVerlauf, _OldDauerMedikationVerlauf.mdv_mddid)
        Next

    End Sub

    'Gets a verlauf entry of a medicament
    Public Function CreateVerlaufOfMedikament(ByVal md As tblDauerMedikationen) As tblDauermedikationVerlauf
        Dim NewOldDauerMedikationVerlauf As New tblDauermedikationVerlauf With {.mdv_mddid = md.mddid}

        With NewOldDauerMedikationVerlauf
            .mdvName = If(md.mddName Is Nothing, "", md.mddName)
            .mdvuser = If(md.mdduser Is Nothing, "", md.mdduser)
            .mdvGeneric = If(md.mddGeneric Is Nothing, "", md.mddGeneric)
            .mdvuserChangeDate = md.mdduserChangeDate
            .mdvGenehmigtDatum = md.mddGenehmigtDatum
            .mdvuserGenehmigt = If(md.mdduserGenehmigt Is Nothing, "", md.mdduserGenehmigt)
            .mdvDosis = If(md.mddDosis Is Nothing, "", md.mddDosis)
            .mdvTagesDosis = md.mddTagesDosis
            .mdvAnzahlDarreichung = If(md.mddAnzahlDarreichung Is Nothing, "", md.mddAnzahlDarreichung)
            .mdvAnlassAenderung = If(md.mddAnlassAenderung Is Nothing, "", md.mddAnlassAenderung)
            .mdvZeitplan = SerializeZeitplan(md.tblDauerMedikationenZeitplanDosis)
        End With
        Return NewOldDauerMedikationVerlauf
    End Function

    'Serializes the Zeitplan and it's dosage
    Public Function SerializeZeitplan(ByVal mzd As EntitySet(Of tblDauerMedikationenZeitplanDosis))
        Dim SerializedDosis As String = ""
        _SerializedZeitplan = ""
        Dim newArray() As tblDauerMedikationenZeitplanDosis
        ' ReDim to Count - 1 sizes the array to exactly the set's rows; with zero rows the bound
        ' is -1, which gives an empty array.
        ReDim newArray(mzd.Count - 1)
        mzd.CopyTo(newArray, 0)
        For Each plan In From x In newArray Order By x.mzd_mzpid
            _SerializedZeitplan += plan.mzd_mzpid & ";"
            SerializedDosis += plan.mzdDosis & ";"
        Next
        ' Each loop pass appends a trailing ";", so exactly one is removed here; for example
        ' "1;3;" becomes "1;3".
        _SerializedZeitplan = CutLastIfChar(_SerializedZeitplan, ";")
        SerializedDosis = CutLastIfChar(SerializedDosis, ";")
        Return _SerializedZeitplan & "\" & SerializedDosis
    End Function

    'cuts last char if is char otherwise given string
    Public Shared Function CutLastIfChar(ByVal var As String, ByVal Character As String)

        If var.Length > 0 Then
            If var.EndsWith(Character) Then
                var = var.Substring(0, var.Length - 1)
            End If
        End If

        Return var
    End Function

    'Get the current entry of the medicament lists 
    Public ReadOnly Property DauerMedikationVerlaufCollection()
        Get
            Return _OldDauerMedikationVerlaufCol
        End Get
    End Property

    'Get Medicament entry by index(Databaseid.tostring) or index(String,Int32,Integer)
    Default Public ReadOnly Property DauerMedikationVerlauf(ByVal Index) As tblDauermedikationVerlauf
        Get
            DauerMedikationVerlauf = Nothing
            If Index.GetType.Name = "String" Then
                DauerMedikationVerlauf = _OldDauerMedikationVerlaufCol.Item(Index)
            ElseIf Index.GetType.Name = "Int32" Then
                DauerMedikationVerlauf = _OldDauerMedikationVerlaufCol.Item(Index)
            ElseIf Index.GetType.Name = "Integer" Then
                DauerMedikationVerlauf = _OldDauerMedikationVerlaufCol.Item(Index)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Compares an edited medication with its snapshot and asks the user whether to log the change.
    ''' If the user says yes, it records a history row and refreshes the snapshot. Any exception,
    ''' such as a missing key, ends the check silently.
    ''' </summary>
    Public Sub CheckVerlaufMedikament(ByVal dm As tblDauerMedikationen)
        Dim notAsk As Boolean = False
        Dim mustChange As Boolean = False
        mustChange = False
        Try
            ' The snapshot is looked up by the id as a string, matching the keys that
            ' CreateVerlauf used.
            With DauerMedikationVerlauf(CStr(dm.mddid))
                ' VB string "=" treats Nothing as "", so a Nothing field still matches a snapshot
                ' value that was stored as "". The schedule is compared only when these four
                ' fields all match; any difference goes straight to the question.
                If dm.mddGeneric = .mdvGeneric And dm.mddAnzahlDarreichung = .mdvAnzahlDarreichung And dm.mddName = .mdvName And dm.mddDosis = .mdvDosis Then
                    Dim Zeitplan As String = SerializeZeitplan(dm.tblDauerMedikationenZeitplanDosis)
                    ' Comparing serialized strings finds reordered, added or removed schedule
                    ' entries as well as changed doses.
                    If SerializeZeitplan(dm.tblDauerMedikationenZeitplanDosis) <> .mdvZeitplan Then
                        If Not notAsk Then
                            notAsk = True
                            If ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein, "Sollen diese Änderungen an den Medikationen im Verlauf protokolliert werden?") = MsgBoxResult.Yes Then
                                mustChange = True
                            End If
                        End If

                    End If
                Else
                    If Not notAsk Then
                        notAsk = True
                        If ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein, "Sollen diese Änderungen an den Medikationen im Verlauf protokolliert werden?") = MsgBoxResult.Yes Then
                            mustChange = True
                        End If
                    End If


                End If

                ' NewClone is called on the old snapshot, so the history row keeps the state
                ' before the edit, plus the new change reason.
                If mustChange Then
                    Dim newClone As tblDauermedikationVerlauf = .NewClone
                    With newClone
                        .mdvAnlassAenderung = dm.mddAnlassAenderung
                        .mdvAnlassAbsetzung = dm.mddAnlassAenderung

                        dm.tblDauermedikationVerlauf.Add(newClone)
                        ' The old snapshot is removed before the new one is added under the same
                        ' id, because adding a duplicate key would throw.
                        _OldDauerMedikationVerlaufCol.Remove(.mdv_mddid.ToString)
                        _OldDauerMedikationVerlaufCol.Add(CreateVerlaufOfMedikament(dm), dm.mddid)

                    End With

                End If


            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Plain data holder for one medication entry with its start date and the people who set and
    ''' approved it; the nested Dosierung class pairs a time slot with a dose.
    ''' </summary>
    Public Class MedikamentVerlaufObject
        Private pMedikament As String
        Public Class Dosierung
            Private pZeitpunkt As String
            Private pDosis As String
            Public Property Zeitpunkt() As String
                Get
                    Return pZeitpunkt
                End Get
                Set(ByVal Value As String)
                    pZeitpunkt = Value
                End Set
            End Property
            Public Property Dosis() As String
                Get
                    Return pDosis
                End Get
                Set(ByVal Value As String)
                    pDosis = Value
                End Set
            End Property

        End Class



        Public Property Medikament() As String
            Get
                Return pMedikament
            End Get
            Set(ByVal Value As String)
                pMedikament = Value
            End Set
        End Property

        Private pDatumAngesetzt As Date
        Public Property DatumAngesetz() As Date
            Get
                Return pDatumAngesetzt
            End Get
            Set(ByVal Value As Date)
                pDatumAngesetzt = Value
            End Set
        End Property

        Private pAngesetztVon As String
        Public Property AngesetztVon() As String
            Get
                Return pAngesetztVon
            End Get
            Set(ByVal Value As String)
                pAngesetztVon = Value
            End Set
        End Property

        Private pGenehmigtVon As String
        Public Property GenehmigtVon() As String
            Get
                Return pGenehmigtVon
            End Get
            Set(ByVal Value As String)
                pGenehmigtVon = Value
            End Set
        End Property

        Private pGenehmigAm As Date

    End Class

    ''' <summary>
    ''' Reflects only the most recent SerializeZeitplan call, which may be from a lookup and not
    ''' from the medication the caller has in mind.
    ''' </summary>
    Public ReadOnly Property SerializedZeitplan() As String
        Get
            Return _SerializedZeitplan
        End Get
    End Property
End Class

''' <summary>
''' Read-only view of a patient for list display; the prescription fields are set once in the
''' constructor, and the other properties read from the patient row on each access.
''' </summary>
Public Class clsPatient
    Private _Nummer As String
    Private _ZuName As String
    Private _Vorname As String
    Private _geboren As String
    Private _Abrechnung As String
    Private _Diagnose As String
    Private _KK As String

    Private _ErstVO As String
    Private _ausgestellt As String
    Private _gefaxt As String
    Private _genehmigt As String

    Private _FolgeVerordnung1 As String
    Private _Arzt1 As String
    Private _gefaxt1 As String
    Private _genehmigt1 As String

    Private _FolgeVerordnung2 As String
    Private _Arzt2 As String
    Private _gefaxt2 As String
    Private _genehmigt2 As String
    Private _TodesTag As Date

    Private _patient As tblPatienten
    ''' <summary>
    ''' FillVerordnungsDaten runs here, so changes made to the patient's prescriptions later are not
    ''' shown until a new instance is created.
    ''' </summary>
    Sub New(ByVal patient As tblPatienten)
        _patient = patient
        FillVerordnungsDaten()
    End Sub

    Public ReadOnly Property Nummer() As String
        Get
            _Nummer = _patient.patNummerFormatiert
            Return _Nummer
        End Get
    End Property

    Public ReadOnly Property Zuname() As String
        Get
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

    Public ReadOnly Property geboren() As String
        Get
            _geboren = _patient.patGeburtstag.ToShortDateString
            Return _geboren
        End Get
    End Property

    Public ReadOnly Property Abrechnung() As String
        Get
            ' patAbgerechnet is read through .Value, so the property expects a value to be
            ' present.
            _Abrechnung = IIf(_patient.patAbgerechnet.Value = True, "abgerechnet", "noch offen")
            Return _Abrechnung
        End Get
    End Property

    ''' <summary>
    ''' Takes the prescription cycle with the latest start date and returns the text of its first
    ''' diagnosis. Diagnoses are sorted by the main-diagnosis flag descending, so a main diagnosis
    ''' (True) comes before the others. The result is "unbekannt" when there is no cycle or no
    ''' diagnosis.
    ''' </summary>
    Public ReadOnly Property Diagnose() As String
        Get
            _Diagnose = "unbekannt"
            Dim lstZyklen = From c As tblVerordnungsZyklen In _patient.tblVerordnungsZyklen Order By c.vozDatumBeginn Descending Select c
            If lstZyklen.Count > 0 Then
                Dim lstDiagnosenOfLastVo = lstZyklen.FirstOrDefault.tblDiagnosenInVerordnungen
                Dim SortDiagnoses = From x In lstDiagnosenOfLastVo Order By x.vdgIstHauptdiagnose Descending
                ' An exception while reading the diagnoses leaves "unbekannt" as the result.
                Try
                    If SortDiagnoses.Count > 0 Then
                        _Diagnose = SortDiagnoses.FirstOrDefault.vdgText
                    End If
                Catch ex As Exception

                End Try
            End If

            Return _Diagnose
        End Get
    End Property

    Public ReadOnly Property KK() As String
        Get
            _KK = _patient.tblKrankenkassen.gkvName
            Return _KK
        End Get
    End Property

    Public ReadOnly Property ErstVO() As String
        Get
            Return _ErstVO
        End Get
    End Property

    Public ReadOnly Property ausgestellt() As String
        Get
            Return _ausgestellt
        End Get
    End Property

    Public ReadOnly Property gefaxt() As String
        Get
            Return _gefaxt
        End Get
    End Property

    Public ReadOnly Property genehmigt() As String
        Get
            Return _genehmigt
        End Get
    End Property

    Public ReadOnly Property FolgeVerordnung1() As String
        Get
            Return _FolgeVerordnung1
        End Get
    End Property

    Public ReadOnly Property Arzt1() As String
        Get
            Return _Arzt1
        End Get
    End Property

    Public ReadOnly Property gefaxt1() As String
        Get
            Return _gefaxt1
        End Get
    End Property

    Public ReadOnly Property genehmigt1() As String
        Get
            Return _genehmigt1
        End Get
    End Property

    Public ReadOnly Property FolgeVerordnung2() As String
        Get
            Return _FolgeVerordnung2
        End Get
    End Property
    Public ReadOnly Property Arzt2() As String
        Get
            Return _Arzt2
        End Get
    End Property

    Public ReadOnly Property gefaxt2() As String
        Get
            Return _gefaxt2
        End Get
    End Property

    Public ReadOnly Property genehmigt2() As String
        Get
            Return _genehmigt2
        End Get
    End Property

    ''' <summary>
    ''' With no death date, the default Date value is returned, converted to a string. Otherwise
    ''' only the date part is kept, and the time is dropped.
    ''' </summary>
    Public ReadOnly Property Todestag() As String
        Get
            _TodesTag = Nothing
            If _patient.patSterbedatum IsNot Nothing Then
                _TodesTag = CDate(_patient.patSterbedatum.Value.ToShortDateString)
            End If
            Return Me._TodesTag
        End Get
    End Property

    ''' <summary>
    ''' Private patients get "Privatpatient" in all three prescription texts and return early, so
    ''' the doctor, fax and approval fields stay Nothing for them.
    ''' </summary>
    Private Sub FillVerordnungsDaten()
        _ErstVO = "unbekannt"
        _FolgeVerordnung1 = ""
        _FolgeVerordnung2 = ""
        If _patient.patIsPrivatPatient = True Then
            _ErstVO = "Privatpatient"
            _FolgeVerordnung1 = "Privatpatient"
            _FolgeVerordnung2 = "Privatpatient"
            Exit Sub
        End If


        ' Only the cycle with the latest start date is used.
        Dim lstZyklen = From c As tblVerordnungsZyklen In _patient.tblVerordnungsZyklen Order By c.vozDatumBeginn Descending Select c

        If lstZyklen.Count > 0 Then
            ' The cycle's prescriptions are sorted by start date ascending, so index 0 is the
            ' first prescription and 1 and 2 are the follow-ups.
            Dim lstVoOfLastZyklus = From v As tblVerordnungen In lstZyklen.FirstOrDefault.tblVerordnungen Order By v.voiDatumBeginn
            For index As Integer = 0 To lstVoOfLastZyklus.Count - 1
                Dim currentVo = lstVoOfLastZyklus.ElementAtOrDefault(index)
                ' Only three slots exist, so a fourth or later prescription in the cycle is
                ' ignored.
                Select Case index
                    Case 0
                        DatenAusVO(_ErstVO, _ausgestellt, _gefaxt, _genehmigt, currentVo)
                    Case 1
                        DatenAusVO(_FolgeVerordnung1, _Arzt1, _gefaxt1, _genehmigt1, currentVo)
                    Case 2
                        DatenAusVO(_FolgeVerordnung2, _Arzt2, _gefaxt2, _genehmigt2, currentVo)
                End Select
            Next
        End If
    End Sub
    ''' <summary>
    ''' Writes one prescription into the four ByRef fields. The text is "begin-end", plus the open
    ''' reason on a new line when there is one. The issuer comes from the specialist service, or is
    ''' "unbekannt" when there is none. Fax and approval marks come from the status id.
    ''' </summary>
    Private Sub DatenAusVO(ByRef votext As String, ByRef Aussteller As String, ByRef fax As String, ByRef genehmigung As String, ByVal vo As tblVerordnungen)
        votext = vo.voiDatumBeginn.ToShortDateString & "-" & vo.voiDatumEnde.ToShortDateString
        Aussteller = "unbekannt"
        fax = ""
        genehmigung = ""
        If Not vo.voiIstOffenGrund Is Nothing Then
            If vo.voiIstOffenGrund.Length > 0 Then
                votext &= vbCrLf
                votext &= vo.voiIstOffenGrund
            End If
        End If

        If Not vo.tblfachdienste Is Nothing Then
            Aussteller = vo.tblfachdienste.tblpersonen.ZunameTitel
        End If
        ' For example, status 3 gives fax "X" and approval "X", and status 4 gives fax "X" and
        ' approval "Widersp.". A status other than 1 to 5 keeps the blank values set above.
        Select Case vo.voi_stvid
            Case 1
                'keine fax
                fax = ""
                genehmigung = ""
                Exit Sub
            Case 2
                fax = "X"
                genehmigung = ""
                Exit Sub
            Case 3
                fax = "X"
                genehmigung = "X"
                Exit Sub
            Case 4
                fax = "X"
                genehmigung = "Widersp."
                Exit Sub
            Case 5
                fax = "X"
                genehmigung = "abgel."
                Exit Sub
        End Select
    End Sub

End Class
