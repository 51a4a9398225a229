''' <summary>
''' A progress dialog: the caller sets Titel, Beschreibung, Minimum and Maximum, then calls
''' Actualize for each step, which moves the bar and writes a count-and-percent text into the
''' Fortschritt label. The cancel button asks for confirmation and only sets a flag that the caller
''' must poll through Cancel; the form itself stops nothing.
''' </summary>
Public Class ffortschritt
    Dim blxCancel As Boolean = False
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Answering No sets the flag back to False, which withdraws an earlier Yes.
        If ahoTools.msg(ahoTools.DialogArt.Nachfrage_Ja_Nein, "Wirklich abbrechen?") = MsgBoxResult.Yes Then
            blxCancel = True
        Else
            blxCancel = False
        End If
    End Sub

    Sub Actualize(ByVal CurrentValue As Integer, Optional ByVal Ausgabe As String = "")
        ' Labeltext festlegen 
        Dim _Text As String = "Maximum wurde falsch festgelegt!"
        Dim _Prozent As Integer

        ' A value outside Minimum..Maximum is ignored, so neither the bar nor the label changes.
        If CurrentValue >= Me.ProgressBar.Minimum And _
            CurrentValue <= Me.ProgressBar.Maximum Then
            ' Wert der Progressbar festlegen 
            Me.ProgressBar.Value = CurrentValue
            ' If Maximum is 0, the label keeps the error text set above.
            If Maximum > 0 Then
                ' The percentage is taken against Maximum, not the span from Minimum, so 30 with
                ' Maximum 120 gives 25%.
                _Prozent = CInt((CurrentValue * 100) / Maximum)
                _Text = CurrentValue & " von " & Maximum & " (" & _Prozent & "%) bearbeitet."
            End If
            ' Each "$$" in Ausgabe is replaced by the count text, so "Datei: $$" shows the file
            ' text followed by the count.
            If Ausgabe.Length > 0 Then Me.Fortschritt.Text = Ausgabe.Replace("$$", _Text) Else Me.Fortschritt.Text = _Text
        End If
    End Sub

    Property Bearbeite As String
        Get
            Return lblBearbeite.Text
        End Get
        Set(ByVal value As String)
            lblBearbeite.Text = value
        End Set
    End Property

    Property Maximum() As Integer
        Get
            Return Me.ProgressBar.Maximum
        End Get
        Set(ByVal Value As Integer)
            Me.ProgressBar.Maximum = Value
        End Set
    End Property


    Property Minimum() As Integer
        Get
            Return Me.ProgressBar.Minimum
        End Get
        Set(ByVal Value As Integer)
            Me.ProgressBar.Minimum = Value
        End Set
    End Property
    ReadOnly Property Value() As Integer
        Get
            Return Me.ProgressBar.Value
        End Get
    End Property

    WriteOnly Property Beschreibung As String
        Set(value As String)
            lblBeschreibung.Text = value
        End Set
    End Property

    WriteOnly Property Titel As String
        Set(value As String)
            lblTitel.Text = value
            ' Also sets the window caption.
            Text = value
        End Set
    End Property


    ReadOnly Property Cancel As Boolean
        Get
            Return blxCancel
        End Get
    End Property

End Class
