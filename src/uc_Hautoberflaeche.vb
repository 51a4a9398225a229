''' <summary>
''' Computes a body surface area from height and weight with a formula picked in a combo box, and
''' lets users flagged as doctors store that formula as the system default. On load the stored
''' parameter fills module_main.Defaults, which sets the combo box selection and whether the sex
''' buttons are enabled. Combo box position plus one is cast to HautOberflächenBerechnungsart
''' throughout, so the item order must follow the enum values.
''' </summary>
Public Class Uc_Hautoberflaeche
    Private _par As tblParameter
    Private Sub cmdOberflaeche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOberflaeche.Click
        ' Sex code passed on: 0 for every formula except index 9 (Schlich), where a checked male
        ' button gives 1.
        Dim Geschlecht As Integer = 0
        If cbxBerechnungsart.SelectedIndex = 9 Then
            Geschlecht = CInt(IIf(rbmaennlich.Checked, 1, 0))
        End If
        If Not IsNumeric(Groesse.Text) Then
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Bitte gültige Größe eingeben")
            Groesse.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Gewicht.Text) Then
            ahoTools.msg(ahoTools.DialogArt.Systeminformation, "Bitte gültiges Gewicht eingeben")
            Gewicht.Focus()
            Exit Sub
        End If
        ' Position plus one selects the formula, e.g. index 2 (Dubois) becomes enum value 3.
        Ergebnis.Text = CStr(Hautoberflaeche(CDbl(Groesse.Text), CDbl(Gewicht.Text), Geschlecht, CType(cbxBerechnungsart.SelectedIndex + 1, HautOberflächenBerechnungsart)))
    End Sub

    Private Sub Uc_Hautoberflaeche_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _par = New tblParameter
        With _par
            .parBereich = "SYSTEM"
            .parName = "HAUTBERECHNUNGSFORMEL"
        End With
        ' parint1 of this parameter holds the formula's enum value, the same field cmdSave_Click
        ' writes back.
        _par = CheckDefaultParameters(_par)
        module_main.Defaults.HautOberflächenBerechnungsFormel = CType(_par.parint1, HautOberflächenBerechnungsart)
        ' The save button stays hidden if already hidden, otherwise it shows only for doctors.
        cmdSave.Visible = cmdSave.Visible And module_main.PallicareUser.UserIstArzt
        FillCombobox()
        rbweiblich.Checked = True
        rbmaennlich.Enabled = (module_main.Defaults.HautOberflächenBerechnungsFormel = HautOberflächenBerechnungsart.Schlich)
        rbweiblich.Enabled = (module_main.Defaults.HautOberflächenBerechnungsFormel = HautOberflächenBerechnungsart.Schlich)
    End Sub

    Private Sub FillCombobox()
        With cbxBerechnungsart
            .Items.Add("Mosteller(angepasst)")
            .Items.Add("Haycock")
            .Items.Add("Dubois")
            .Items.Add("Gehan-George")
            .Items.Add("Boyd(angepasst)")
            .Items.Add("Fujimoto")
            .Items.Add("Takahira")
            .Items.Add("Mosteller (Originalformel)")
            .Items.Add("Boyd (Originalformel)")
            .Items.Add("Schlich")
            ' A stored 10 selects index 9, Schlich.
            .SelectedIndex = CInt(module_main.Defaults.HautOberflächenBerechnungsFormel) - 1
        End With
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        module_main.Defaults.HautOberflächenBerechnungsFormel = CType(cbxBerechnungsart.SelectedIndex + 1, HautOberflächenBerechnungsart)
        _par.parint1 = CInt(module_main.Defaults.HautOberflächenBerechnungsFormel)
        SetDefaultParameters(_par)
    End Sub

    Private Sub cbxBerechnungsart_SelectedIndexChanged(ByVal sender As System.Object, _
                                                        ByVal e As System.EventArgs) _
                                                        Handles cbxBerechnungsart.SelectedIndexChanged
        ' Only the tenth entry, Schlich, uses the sex buttons.
        rbmaennlich.Enabled = (cbxBerechnungsart.SelectedIndex + 1 = 10)
        rbweiblich.Enabled = (cbxBerechnungsart.SelectedIndex + 1 = 10)
    End Sub
End Class
