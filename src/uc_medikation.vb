' Hosts a patient medication screen whose tab pages each hold a child control, and keeps them all
' on one patient. Setting patid pushes the id to every child and gives the pump control the
' current user's login data and connection string, so it must be set before saving. Save goes only
' to the child on the selected tab, while most other overrides delegate to the
' permanent-medication child alone. PanelText builds a side text from the patient's allergies and
' the last progress record, or help text when no patient is set.
Partial Public Class uc_medikation
#Region "Declarations"

    Private _id As Integer = 0
    Private _patid As Integer = 0
    Private _LastVerlaufPatient As tblVerlaufPatient


#End Region

    Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal value As Integer)

            _patid = value
            id = _patid
            ucDauermedikation.patid = _patid
            ucBedarfsmedikation.patid = _patid
            ucPumpen.patid = _patid
            UcKrisenplan.patid = _patid


            With UCMedikationPumpe
                .InitUser(PallicareUser.UserID, PallicareUser.UserIstAdmin, PallicareUser.UserIstArzt, PallicareUser.UserMitarbeiterID, PallicareUser.UserName, PallicareUser.UserPWD)
                .ConnectionString = My.Settings.pallicareConnectionString
                .patid = _patid

            End With


        End Set
    End Property

    Public Overrides Sub save()
        ' With no selected tab, nothing is saved; the tab control is only enlarged and brought to
        ' the front.
        If bTabPatient.SelectedTabPage Is Nothing Then

            bTabPatient.Refresh()
            Dim h As Integer = bTabPatient.Height
            bTabPatient.Height = 1000
            bTabPatient.BringToFront()
            Exit Sub
        End If

        ' Tabs are matched by page name; a page not listed here saves nothing.
        Select Case bTabPatient.SelectedTabPage.Name
            Case tabDauerMedikation.Name
                ucDauermedikation.save()
            Case tabBedarfsMedikation.Name
                ucBedarfsmedikation.save()
            Case tabPumpen.Name
                ucPumpen.save()
            Case tabKrisenplan.Name
                UcKrisenplan.save()
            Case tabPumpenNeu.Name
                UCMedikationPumpe.save()
        End Select

    End Sub

    ''' <summary>
    ''' Only the permanent-medication child is switched; the other tabs keep their state.
    ''' </summary>
    Public Overrides Sub Enable(ByVal value As Boolean)

        ucDauermedikation.Enable(value)


    End Sub

    ReadOnly Property PanelText() As String

        Get
            Dim text As String = ""
            If _patid > 0 Then


                ' The data context is created on first use and then reused.
                If db Is Nothing Then db = New PersonenDataContext

                text = (From p In db.tblPatienten Where p.patid = _patid Select p.patAllergien).FirstOrDefault

                ' FirstOrDefault gives Nothing when no patient row exists or the field is empty,
                ' so the text is normalized before Length is read.
                If text Is Nothing Then text = ""

                If text.Length > 0 Then
                    text = "Allergien und Unverträglichkeiten:" & vbNewLine & text
                End If
                If _LastVerlaufPatient IsNot Nothing Then
                    With _LastVerlaufPatient

                        ' Missing values are written back as 0 into the record passed in, so the
                        ' check below always passes and a missing height shows as "0 cm".
                        If Not .vpaGroesse.HasValue Then .vpaGroesse = 0
                        If Not .vpaGewicht.HasValue Then .vpaGewicht = 0
                        If .vpaGroesse.HasValue AndAlso .vpaGewicht.HasValue Then
                            text &= vbNewLine & "Größe.........:  " & .vpaGroesse & " cm"
                            text &= vbNewLine & "Gewicht.......:  " & .vpaGewicht & " kg"
                            ' The format prints four decimals, e.g. 1.8 becomes "1.8000".
                            text &= vbNewLine & "Hautoberfläche:  " & Hautoberflaeche(.vpaGroesse.Value, .vpaGewicht.Value, 0).ToString("##,##0.0000") & " qm"
                        End If

                    End With
                End If

            Else
                text &= "Hier pflegen Sie die Medikamente und die Doasierung. Bei der Dauermedikation können sie im rechte Datengrid die Zeiten für jeden Patienten individuell einstellen, an denen die"
                text &= " jeweilige Dosierung verabreicht werden soll "
                text &= vbNewLine & vbNewLine
                text &= "*) Wenn sie das Feld <Dosis> ausfüllen, wird der Wert in alle Intervalle übernommen."
            End If
            Return text
        End Get
    End Property

    WriteOnly Property LastVerlaufPatient() As Object
        Set(ByVal value As Object)

            ' A value of another type throws InvalidCastException here.
            _LastVerlaufPatient = CType(value, tblVerlaufPatient)
        End Set
    End Property


    Public Overrides Function CheckFields() As Boolean
        Return ucDauermedikation.CheckFields()
    End Function

    Public Sub SetAufnahmeFilter(ByVal vozid As Integer)
    End Sub

    Public Overrides Sub SetToolTipps()
        ucDauermedikation.SetToolTipps()
    End Sub

    Private Sub CheckAddItemTooltip()

    End Sub


    Public Overrides Function IsUngebundeneElementeDirty() As Boolean

        ' When the child is not dirty, the function ends without Return and so yields False.
        If ucDauermedikation.IsUngebundeneElementeDirty() Then Return True

    End Function
    Public Overrides Sub SetDefaults()

        ucDauermedikation.SetDefaults()


    End Sub

    Public Overrides Sub InitControl()
        ucDauermedikation.InitControl()
    End Sub

    ''' <summary>
    ''' Example: Height 400 and a header height of 25 give the child 400 - 25 - 10 = 365. Any error
    ''' during layout is swallowed.
    ''' </summary>
    Private Sub uc_medikation_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            If bTabPatient.SelectedTabPage Is Nothing Then

                bTabPatient.SelectedTabPage = tabDauerMedikation
            End If

            bTabPatient.Dock = DockStyle.Fill

            With ucDauermedikation
                .Width = Me.Width - 5
                .Height = bTabPatient.Height - bTabPatient.TabPageHeaderHeight - 10
            End With

        Catch ex As Exception

        End Try
    End Sub

End Class
