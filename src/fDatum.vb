''' <summary>
''' A date-entry dialog: the caller sets Titel, Beschreibung and Datum, shows it, then reads cancel
''' and Datum. Titel and Beschreibung also update the caption and label. OK copies the picker value
''' into Datum and clears cancel; Cancel sets cancel and leaves Datum unchanged.
''' </summary>
Public Class fDatum
  Private _Titel As String
  Public Property Titel As String
    Get
      Return _Titel
    End Get
    Set(ByVal value As String)
      _Titel = value
      Me.Text = value
    End Set
  End Property

  Private _Beschreibung As String
  Public Property Beschreibung As String
    Get
      Return _Beschreibung
    End Get
    Set(ByVal value As String)
      _Beschreibung = value
      Me.lblBeschreibung.Text = value
    End Set
  End Property

  Private _Datum As Nullable(Of Date)
  Public Property Datum As Date
    Get
      ' Reading Datum before any date is set or the form has loaded throws, because the nullable
      ' field is still empty.
      Return _Datum.Value
    End Get
    Set(ByVal value As Date)
      _Datum = value
      Try
        Me.DatePicker.Value = value
      Catch ex As Exception
        ' If the picker rejects the date, _Datum keeps it anyway, so Datum may differ from what is
        ' shown.
        msg(DialogArt.Systeminformation, Defaults.KommentarUpps & _
            "Das vom System in die Datumsabfrage übergebene Defaultdatum ist ungültig. Bitte tragen Sie manuelle ein gültiges Datum ")
      End Try
    End Set
  End Property

  Public cancel As Boolean

  Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
    Me._Datum = Me.DatePicker.Value
    Me.cancel = False
    Me.Close()
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.cancel = True
    Me.Close()
  End Sub

  Private Sub fDatum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    If Not _Datum.HasValue Then
      ' Only this field gets the current time; the picker is not updated here.
      _Datum = Now
    End If
  End Sub
End Class
