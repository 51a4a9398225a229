' Opens Windows Explorer at a patient's document folder and creates that folder with its
' configured subfolders the first time it is needed. GetExplorerAufruf first makes sure the shared
' document base path exists, asking for one in a dialog and saving it as a system parameter.
' MakePatientenPfad then builds the patient folder from the base path, the patient's names and the
' patient number. ExplorerShow passes the resulting /root argument to OpenExplorer, which starts
' explorer.exe and maximizes its window through Win32Api. A cancelled dialog yields an empty
' string and no window.
Imports System.Runtime.InteropServices
Imports System.IO
Imports <xmlns:g="urn:schemas-microsoft-com:office:publisher">
Public Class clsExplorer
    Sub New()
    End Sub

    Dim _Patientennummer As String = ""

    Public Property Patientennummer() As String
        Get
            Return _Patientennummer
        End Get
        Set(ByVal value As String)
            _Patientennummer = value
        End Set
    End Property
    ''' <summary>
    ''' Builds the argument for the number stored in Patientennummer, so reading this property can
    ''' show the path dialog.
    ''' </summary>
    Public ReadOnly Property ExplorerAufruf()
        Get
            Return GetExplorerAufruf(_Patientennummer)
        End Get
    End Property
    Dim _ShowOrdnerleiste As Boolean
    Public Property ShowOrdnerleiste() As Boolean
        Get
            Return _ShowOrdnerleiste
        End Get
        Set(ByVal value As Boolean)
            _ShowOrdnerleiste = value
        End Set
    End Property
    Public Function GetExplorerAufruf(Optional ByVal PNr As String = "")

        Dim PatientenPfad As String = ""

        ' The loop runs until the base path exists, so a path that still does not exist brings the
        ' dialog back; cancelling returns an empty string, which ExplorerShow treats as nothing to
        ' open.
        While Not Directory.Exists(Defaults.DokumentenPfad)

            Dim fPf As New fPfadeingabe
            fPf.Text = "Wählen Sie einen Pfad für die Dokumentenablage..."
            fPf.lblDescription.Text = Defaults.KommentarUpps & "Sie haben noch keinen Pfad für die Ablage Ihrer Dokumente angelegt." &
            "Damit pallicare.net weiß, wo sie die Dokumente anlegen möchten, geben Sie jetzt einen Pfad ein oder wählen Sie durch Klicken auf das Ordnersymbol einen aus. Beachten Sie, dass alle Anwender Zugriff auf diesen Pfad haben müssen." & vbCrLf & "Wenn Sie sich nicht sicher sind, brechen Sie die Aktion bitte ab."

            fPf.PathTextBox.Text = Defaults.DokumentenPfad

            fPf.ShowDialog()
            If fPf.Cancel Then
                fPf.Dispose()
                Return ""
            End If
            ' Only a changed path is saved, as DOKUMENTENPFAD in section SYSTEM, together with the
            ' current subfolder list.
            If Defaults.DokumentenPfad <> fPf.PathTextBox.Text Then
                Defaults.DokumentenPfad = fPf.PathTextBox.Text
                SetDefaultParameters(New tblParameter With {.parBereich = "SYSTEM",
                .parName = "DOKUMENTENPFAD",
                .parint1 = 0,
                .parint2 = 0,
                .parStringValue1 = Defaults.DokumentenPfad,
                .parStringValue2 = Defaults.Dokumentunterodner,
                .parVisible = True})
            End If
            fPf.Dispose()
            fPf = Nothing
        End While
        PatientenPfad = MakePatientenPfad(PNr)

        ' For a base path "D:\Doku" and a patient folder "X,Y 42", this returns /root,
        ' "D:\Doku\X,Y 42", with the path quoted so that spaces survive.
        Return String.Concat("/root, ", Chr(34), PatientenPfad, Chr(34))

    End Function
    Public Function MakePatientenPfad(ByVal PNr As String) As String

        Dim DokPfad As String = Defaults.DokumentenPfad
        If DokPfad.Last <> "\" Then
            DokPfad &= "\"
        End If
        ' With no patient number, the base path with its trailing backslash is returned and no
        ' folder is created.
        If PNr IsNot Nothing AndAlso PNr.Length > 0 Then
            ' nun muss noch der Name des Patienten
            ' ermittelt werden
            Using dk As New PersonenDataContext

                Dim pP As tblpersonen = (From Pat In dk.tblPatienten Where Pat.patNummer = PNr).FirstOrDefault.tblpersonen

                Dim Pname As String = ""
                If pP.perName1 IsNot Nothing Then
                    Pname &= pP.perName1.Trim
                End If
                If pP.perName2 IsNot Nothing Then
                    Pname &= "," & pP.perName2.Trim
                End If
                ' The folder name is perName1, a comma, perName2 and the number, so "X", "Y" and
                ' "42" give "X,Y 42"; if perName2 is missing, the comma is dropped too.
                Dim PatientenOrdner As String = DokPfad & Pname & " " & PNr
                Checkanlage(PatientenOrdner)

                Return PatientenOrdner

            End Using

        End If

        Return DokPfad


    End Function
    Private Sub Checkanlage(ByVal PatientenOrdner As String)
        ' Subfolders are created only together with a new patient folder, so entries added to
        ' Dokumentunterodner later never reach existing folders; IO errors are shown as a message,
        ' and the caller still gets the path.
        If Not Directory.Exists(PatientenOrdner) Then
            Try
                Directory.CreateDirectory(PatientenOrdner)
                ' jetzt noch die Unterordner anlegen
                If Defaults.Dokumentunterodner.Length > 0 Then
                    ' Dokumentunterodner is a semicolon-separated list, so "A;B" gives subfolders
                    ' A and B.
                    Dim UnterOrdner() As String = Split(Defaults.Dokumentunterodner, ";")


                    For Each strOrdner As String In UnterOrdner

                        Dim subORdner As String = PatientenOrdner & "\" & strOrdner
                        Directory.CreateDirectory(subORdner)

                    Next

                End If


            Catch ex As Exception
                ahoTools.msg(ahoTools.DialogArt.Systeminformation, ex.Message)
            End Try
        End If
    End Sub

    Public Class Win32Api

        Public Const SW_SHOW = 5

        Public Const SW_MAXIMIZE = 3

        <DllImport("user32.dll", SetLastError:=True, CharSet:=CharSet.Auto)>
        Public Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
        End Function

        <DllImport("user32.dll", SetLastError:=True, CharSet:=CharSet.Auto)>
        Public Shared Function SetParent(ByVal hWndChild As IntPtr, ByVal hWndNewParent As IntPtr) As IntPtr
        End Function

    End Class

    Private Shared Sub OpenExplorer(ByVal Parameters As String)

        Try
            Dim Prc As Process = Process.Start("explorer.exe", Parameters)
            ' Waiting for input idle gives the new process time to create its main window before
            ' it is maximized with SW_MAXIMIZE.
            Prc.WaitForInputIdle()
            Win32Api.ShowWindow(Prc.MainWindowHandle, Win32Api.SW_MAXIMIZE)

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Info")
        End Try

    End Sub
    Public Sub ExplorerShow(Optional ByVal Pnr As String = "")
        Dim Pfad1 As String = GetExplorerAufruf(Pnr)
        If CStr(Pfad1).Length > 0 Then
            OpenExplorer(Pfad1)
        End If
    End Sub

End Class
