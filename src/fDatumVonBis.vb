''' <summary>
''' Dialog that asks for an optional start and end date and reports whether the user confirmed. The
''' caller sets Titel, Beschreibung and the default dates, which are pushed straight into the
''' caption, label and pickers. On OK, each checked picker is copied back into its nullable field,
''' and an unchecked picker clears it. The cancel flag then tells the caller which button closed the
''' form. Reading DatumVon or DatumBis while its field holds no date raises
''' InvalidOperationException.
''' </summary>
Public Class fDatumVonBis
    Private _Titel As String
    Public Property Titel As String
        Get
            Return _Titel
        End Get
        Set(ByVal value As String)
            _Titel = value
            ' Also sets the window caption.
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

    Private _DatumVon As Nullable(Of Date)
    Public Property DatumVon As Date
        Get
            Return _DatumVon.Value
        End Get
        Set(ByVal value As Date)
            _DatumVon = value
            ' The picker throws for values outside its MinDate to MaxDate range. The field still
            ' keeps the passed date and only the user is warned.
            Try
                Me.DatePickerVon.Value = value
            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Systeminformation, Defaults.KommentarUpps + "Das vom System in die Datumsabfrage übergebene Defaultdatum ist ungültig. Bitte tragen Sie manuelle ein gültiges Datum ")
            End Try

        End Set
    End Property

    Private _DatumBis As Nullable(Of Date)
    Public Property DatumBis As Date
        Get
            Return _DatumBis.Value
        End Get
        Set(ByVal value As Date)
            _DatumBis = value
            Try
                Me.DatePickerBis.Value = value
            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Systeminformation, Defaults.KommentarUpps + "Das vom System in die Datumsabfrage übergebene Defaultdatum ist ungültig. Bitte tragen Sie manuelle ein gültiges Datum ")
            End Try


        End Set
    End Property
    
    ''' <summary>
    ''' Set by the OK and Cancel handlers just before closing. Read it after the form closes.
    ''' </summary>
    Public cancel As Boolean
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.DatePickerVon.Checked = True Then
            _DatumVon = Me.DatePickerVon.Value
            If Not _DatumVon Is Nothing Then
                ' Strips the time of day, so 14:35 on a given day becomes midnight of that day.
                _DatumVon = _DatumVon.Value.Date
            End If
        Else
            _DatumVon = Nothing
        End If

        If Me.DatePickerBis.Checked = True Then
            ' Unlike the start date, the end date keeps the picker's time of day.
            _DatumBis = Me.DatePickerBis.Value
        Else
            _DatumBis = Nothing
        End If


        cancel = False
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        cancel = True
        Me.Close()

    End Sub

    Private Sub fDatum_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the current time as the start only when the caller passed none. The picker itself
        ' is not updated here.
        If _DatumVon Is Nothing Then
            _DatumVon = Now()
        End If
    End Sub
End Class
