' Stand-in for the maker's office library (ahofOffice.clsOffice), which fills letter templates in a
' word processor that can't be had here. It writes the letter for the patient the program passes
' as an RTF document into the patient's folder (or the temp folder when none is given) and opens
' it; the templates are plain texts that EditArztBriefVorlage/EditVersicherungsVorlage let the user
' edit. The patient items' properties are read by the names of the program's clsEinzelPatientItem.

Namespace ahofOffice

    Public Class clsOffice

        Private Const ArztVorlage As String = "Arztbrief"
        Private Const VersicherungsVorlage As String = "Versicherungsbrief"

        ''' <summary>Letter to the referring doctor of each patient item given.</summary>
        Public Sub CreateArztBrief(ByVal UserName As String, ByVal ConnectionString As String, ByVal Patienten As Object, ByVal Pfad As String)
            For Each p In Patienten
                Dim an = {Feld(p, "ÜberweisenderArztName"), Feld(p, "ÜberweisenderArztStrasse"), Feld(p, "ÜberweisenderArzt_PLZ_Ort")}
                WriteLetter(ArztVorlage, UserName, p, an, Pfad)
            Next
        End Sub

        ''' <summary>Letter to the health insurer of each patient item given.</summary>
        Public Sub CreateVersicherungsBrief(ByVal UserName As String, ByVal ConnectionString As String, ByVal Patienten As Object, ByVal Pfad As String)
            For Each p In Patienten
                Dim an = {Feld(p, "KrankenKasseName"), Feld(p, "KrankenKasseAnsprechPartner"), Feld(p, "KrankenKasseStrasse"), Feld(p, "KrankenKassePLZ_Ort")}
                WriteLetter(VersicherungsVorlage, UserName, p, an, Pfad)
            Next
        End Sub

        Public Sub EditArztBriefVorlage(ByVal ConnectionString As String)
            EditTemplate(ArztVorlage)
        End Sub

        Public Sub EditVersicherungsVorlage(ByVal ConnectionString As String)
            EditTemplate(VersicherungsVorlage)
        End Sub

        Private Shared Function TemplatePath(ByVal name As String) As String
            Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ahofOffice")
            IO.Directory.CreateDirectory(folder)
            Return IO.Path.Combine(folder, name & "-Vorlage.txt")
        End Function

        Private Shared Function ReadTemplate(ByVal name As String) As String
            Dim path = TemplatePath(name)
            If IO.File.Exists(path) Then Return IO.File.ReadAllText(path)
            Return "Sehr geehrte Damen und Herren," & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "Mit freundlichen Grüßen"
        End Function

        Private Shared Sub EditTemplate(ByVal name As String)
            Using f As New Form With {.Text = name & "-Vorlage", .ClientSize = New Size(520, 360), .StartPosition = FormStartPosition.CenterParent}
                Dim box As New TextBox With {.Multiline = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Vertical,
                                             .AcceptsReturn = True, .Text = ReadTemplate(name)}
                Dim save As New Button With {.Text = "Speichern", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
                f.Controls.Add(box)
                f.Controls.Add(save)
                If f.ShowDialog() = DialogResult.OK Then IO.File.WriteAllText(TemplatePath(name), box.Text)
            End Using
        End Sub

        Private Shared Sub WriteLetter(ByVal vorlage As String, ByVal userName As String, ByVal p As Object, ByVal an As String(), ByVal pfad As String)
            Dim lines As New List(Of String)
            lines.AddRange(an.Where(Function(a) a.Length > 0))
            lines.Add("")
            lines.Add(Now.ToShortDateString)
            lines.Add("")
            lines.Add("Betreff: " & Feld(p, "Vorname") & " " & Feld(p, "Zuname") & ", geb. " & CDate(Feld(p, "geboren")).ToShortDateString &
                      ", Pat.-Nr. " & Feld(p, "Nummer") & ", Vers.-Nr. " & Feld(p, "VersicherungsNummer"))
            lines.Add("Diagnose: " & Feld(p, "HauptDiagnoseICD10_Key") & " " & Feld(p, "HauptDiagnose"))
            ' A living patient's Todestag is the text of an empty date.
            If Feld(p, "Todestag").Length > 0 AndAlso Feld(p, "Todestag") <> CStr(New Date) Then lines.Add("verstorben: " & Feld(p, "Todestag"))
            lines.Add("")
            lines.AddRange(ReadTemplate(vorlage).Replace(vbCrLf, vbLf).Split(CChar(vbLf)))
            lines.Add(userName)

            ' One spelling of a Windows path for the folder and the file (under MONO_IOMAP the two differed).
            Dim folder = If(String.IsNullOrEmpty(pfad), IO.Path.GetTempPath, pfad).Replace("\"c, IO.Path.DirectorySeparatorChar)
            IO.Directory.CreateDirectory(folder)
            Dim file = IO.Path.Combine(folder, vorlage & " " & Feld(p, "Zuname") & " " & Now.ToString("yyyy-MM-dd HH-mm-ss") & ".rtf")
            Dim rtf As New System.Text.StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs22 ")
            For Each l In lines
                rtf.Append(RtfText(l)).Append("\par ")
            Next
            rtf.Append("}")
            IO.File.WriteAllText(file, rtf.ToString, System.Text.Encoding.ASCII)
            Try
                Process.Start(file)
            Catch ex As Exception
                MessageBox.Show("Der Brief wurde gespeichert unter" & vbCrLf & file, vorlage)
            End Try
        End Sub

        ''' <summary>A property of the patient item as text; "" when it is empty or missing.</summary>
        Private Shared Function Feld(ByVal p As Object, ByVal name As String) As String
            Dim prop = p.GetType.GetProperty(name)
            If prop Is Nothing Then Return ""
            Return Convert.ToString(prop.GetValue(p, Nothing))
        End Function

        Private Shared Function RtfText(ByVal s As String) As String
            Dim sb As New System.Text.StringBuilder
            For Each c In s
                Select Case c
                    Case "\"c, "{"c, "}"c : sb.Append("\"c).Append(c)
                    Case ChrW(0) To ChrW(127) : sb.Append(c)
                    Case Else : sb.Append("\u").Append(If(AscW(c) > 32767, AscW(c) - 65536, AscW(c))).Append("?")
                End Select
            Next
            Return sb.ToString
        End Function
    End Class

End Namespace
