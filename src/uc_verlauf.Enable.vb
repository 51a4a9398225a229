' Sets up the history view for a patient: setting patid rebinds the data, clears the cached entry
' count, enables editing only when entries exist, then reinitializes the control. IstVerlauf
' counts the bound entries lazily.
Partial Public Class uc_verlauf
    Inherits uc_detail

    Public Overrides Sub Enable(ByVal value As Boolean)
        ' While the participants tab is selected nothing changes; otherwise the tab strip and
        ' navigator stay enabled and only the inner controls follow value.
        If Not TCLeistungen.SelectedTab.Name = "TabPageTeilnehmer" Then
            TabStripVerlauf.Enabled = True
            TabPageVerlaufIntern.Enabled = True
            For Each ctl As Object In TabPageVerlaufIntern.Controls
                ctl.Enabled = value
            Next
            TblVerlaufBindingNavigator.Enabled = True
            CheckAddItemTooltip()
        End If
    End Sub
    Public ReadOnly Property PanelText() As String
        Get
            Return "Im Verlauf dokumentieren Sie all Ihre Tätigkeiten, ob systemisch oder fachbezogen."
        End Get
    End Property
    Public Property patid() As Integer
        Get
            Return _patid
        End Get
        Set(ByVal Value As Integer)
            _patid = value
            SetBindings()
            ' Clearing the count makes IstVerlauf recount from the freshly bound source.
            _VerlaufCount = 0
            Enable(IstVerlauf)
            InitControl()
        End Set
    End Property
    Public ReadOnly Property IstVerlauf() As Boolean
        Get
            ' Zero also means "not yet counted", so an empty source is recounted on every read.
            If _VerlaufCount = 0 Then
                _VerlaufCount = TblVerlaufBindingSource.Count
            End If

            If _VerlaufCount = 0 Then
                Return False
            Else
                Return True
            End If

        End Get
    End Property

End Class
