' Stand-in for the maker's scanner program (ProgId "ahoscanner.fscanner"), which drives a scanner
' device that can't be had here. fmain creates it with CreateObject("ahoscanner.fscanner"); Mono's
' Microsoft.VisualBasic finds it by its ProgId among the assemblies beside the program. A plain
' window that says no scanner is attached.

Imports System.Runtime.InteropServices

Namespace ahoscanner

    <ProgId("ahoscanner.fscanner")>
    Public Class fscanner
        Inherits Form

        Public Sub New()
            Text = "Scanner"
            ClientSize = New Size(360, 80)
            StartPosition = FormStartPosition.CenterParent
            Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                                         .Text = "Kein Scanner angeschlossen."})
        End Sub

        ''' <summary>Closing only hides the window, so fmain can show it again.</summary>
        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            If e.CloseReason = CloseReason.UserClosing Then
                e.Cancel = True
                Hide()
            End If
            MyBase.OnFormClosing(e)
        End Sub
    End Class

End Namespace
