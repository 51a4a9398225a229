''' <summary>
''' Hosts one editing view at a time and remembers it as the active view for saving and for the
''' unsaved-changes prompt.
''' </summary>
Public Class uc_info
    Public ID As Integer
    ''' <summary>
    ''' Untyped, so save, IsDirty, CheckFields and DBError are resolved at run time; every view
    ''' passed in must expose them.
    ''' </summary>
    Private _actUC

    Public Sub Save()
        If Not _actUC Is Nothing Then
            Try
                ' Exceptions from saving end here, so IsDirtyCancel reads DBError afterwards to
                ' decide whether to stay.
                _actUC.save()
            Catch ex As Exception

            End Try

        End If
    End Sub
    Public Sub ShowDetailInfo(ByVal uc As Control)
        _actUC = uc
        ShowInfos(uc)

    End Sub

    Private Sub ShowInfos(ByVal value As Control)
        Dim result As Boolean = False

        If value Is Nothing Then
            For Each ctr As Control In Me.Controls
                ' Children whose name contains "IC" stay visible in every case.
                If Not ctr.Name.Contains("IC") Then
                    ctr.Hide()
                End If
            Next

        Else
            'Durchsuche zunächst nach dem Control, welches angezeigt werden soll
            For Each ctr As Control In Me.Controls
                ' Views are matched by Name, so a new instance named like an existing child shows
                ' that child and is not added.
                If ctr.Name = value.Name Then
                    Try
                        ctr.Show()
                        ctr.Dock = DockStyle.Fill
                    Catch ex As Exception

                    End Try
                    result = True
                    _actUC = ctr

                Else

                    If Not ctr.Name.Contains("IC") Then
                        ctr.Hide()
                    End If

                End If

            Next

            '.. falls nicht gefunden neue einfügen
            If Not result Then
                Try
                    Me.Controls.Add(value)
                    value.Dock = DockStyle.Fill
                Catch ex As Exception

                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the user must stay on the current view, False when leaving is allowed.
    ''' </summary>
    Public Function IsDirtyCancel() As Boolean
        'Klasse um zu prüfen ob ein entsprechendes Usercontrol wieder verlassen werden darf
        '(oder gespeichert werden sollte)

        '1. wenn UserControl nicht gesetzt, jederzeit verlassen
        If _actUC Is Nothing Then
            Return False
        End If

        Dim r As MsgBoxResult
        Dim bRet As Boolean = False
        If _actUC.IsDirty Then
            r = ahoTools.msg(ahoTools.DialogArt.Aenderungsanfrage, "")
        End If


        ' Without unsaved changes r keeps its default value, matches no case, and the result is
        ' False.
        Select Case r

            'Reaktion: Abbrechen, nix tun, bleibt weiterhin im Bild
            Case MsgBoxResult.Cancel
                bRet = True

            'Reaktion: Änderungen auswerten
            Case MsgBoxResult.Yes
                ' Only validated input is saved; failed validation keeps the view open.
                If _actUC.CheckFields Then
                    'Speichervorgang
                    Save()

                    If _actUC.DBError Then
                        bRet = True
                    End If
                Else
                    bRet = True
                End If


            Case MsgBoxResult.No
                'Reaktion: Rumspringen ist erlaubt, Änderungen verwerfen

        End Select
        Return bRet
    End Function

End Class
