' Loads and deletes a patient's long-term medication records. Setting patid fills the form and the
' options control. DeleteAdded drops a newly added record. DeleteExisting also queues the record's
' dose-schedule and history rows and passes the pending change set to ahoTools.writeChanges before
' submitting. Both deletes act on _Medikament and then remove the binding source's current row, so
' the two must refer to the same record.
Partial Public Class uc_Dauermedikation
    Inherits uc_detail

#Region " db loading "
    Private Sub uc_Dauermedikation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call SetdgvStyles()
        MonoBindings.AddRowsByButton(dgvZeitDosis) ' Mono: no new-row line, see AddRowsByButton.
        btnApplikation.Visible = module_main.PallicareUser.UserIstArzt
        btnIndikation.Visible = module_main.PallicareUser.UserIstArzt
        btnRoteListe.Visible = module_main.PallicareUser.UserIstArzt
        btnHistory.Visible = module_main.PallicareUser.UserIstArzt

    End Sub

    Public Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal Value As Integer)
            _patid = Value
            ' A zero or negative id only stores the value and reloads nothing.
            If _patid > 0 Then
                Call DataToForm()
                Uc_DauerMedikationsOptionen1.patid = _patid
            End If
        End Set
    End Property

#End Region

#Region "Bearbeitung"

    Public Overrides Sub DeleteAdded()
        db.tblDauerMedikationen.DeleteOnSubmit(_Medikament)
        ' Submit errors are swallowed, so the row still leaves the binding source.
        Try
            db.SubmitChanges()
        Catch ex As Exception

        End Try

        TblDauerMedikationenBindingSource.RemoveCurrent()
        ' With no rows left, only creating a new entry is offered.
        If TblDauerMedikationenBindingSource.Count = 0 Then
            Call SetButtonState(ButtonState.Locked_NewPossible)
        Else
            Call SetButtonState(ButtonState.Normal)
        End If
    End Sub

    Public Overrides Sub DeleteExisting()

        Dim colDoasen = From d In db.tblDauerMedikationenZeitplanDosis Where d.mzd_mddid = _Medikament.mddid
        Dim colverlauf = From m In db.tblDauermedikationVerlauf Where m.mdv_mddid = CInt(_Medikament.mddid)

        db.tblDauerMedikationenZeitplanDosis.DeleteAllOnSubmit(colDoasen)
        db.tblDauermedikationVerlauf.DeleteAllOnSubmit(colverlauf)

        ' Each dose's schedule time and "Name(Generic)" label are added under its dose id as key.
        For Each doa As tblDauerMedikationenZeitplanDosis In colDoasen
            _coldmz.Add(doa.tblDauerMedikationenZeitplan.mzpZeit, CStr(doa.mzdid))

            Dim Bez As String = doa.tblDauerMedikationen.mddName & "(" & doa.tblDauerMedikationen.mddGeneric & ")"
            _colmdd.Add(Bez, CStr(doa.mzdid))
        Next


        db.tblDauerMedikationen.DeleteOnSubmit(_Medikament)

        Try
            ' The change set is read before SubmitChanges so it still lists the pending deletions.
            cs = db.GetChangeSet()
            ahoTools.writeChanges(cs, _patid, _coldmz, _colmdd)
        Catch ex As Exception

        End Try

        db.SubmitChanges()
        TblDauerMedikationenBindingSource.RemoveCurrent()
        Call SetButtonState(ButtonState.Normal)
        Call SetBindings()
    End Sub
#End Region

#Region " Hinzugefügt für die Ausblendung der designer.vb "
    'Gelöschte Objekte vom Designer neu eingefügt

#End Region

End Class
