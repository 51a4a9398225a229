' Rules the jobs rest on: the body-surface formulas (Hautoberfläche), the age at admission,
' the backup period and the stored-value encryption in module_tools.
Public Class RegelnTests

    <Fact>
    Public Sub Hautoberflaeche_rechnet_nach_der_gewaehlten_Formel()
        ' 180 cm and 81 kg: Mosteller's original form gives sqrt(4.05), DuBois about 2.01 m².
        Assert.Equal(Math.Sqrt(4.05), Hautoberflaeche(180, 81, 0, module_main.HautOberflächenBerechnungsart.MostellerOriginal), 6)
        Assert.Equal(2.0, Hautoberflaeche(180, 81, 0, module_main.HautOberflächenBerechnungsart.Dubois), 1)
        ' Boyd's original takes the weight in grams, the alternative form in kg: both near 2 m².
        Assert.Equal(2.0, Hautoberflaeche(180, 81, 0, module_main.HautOberflächenBerechnungsart.BoydOriginal), 1)
    End Sub

    <Fact>
    Public Sub Hautoberflaeche_Schlich_unterscheidet_das_Geschlecht()
        Dim maennlich As Double = Hautoberflaeche(170, 70, 0, module_main.HautOberflächenBerechnungsart.Schlich)
        Dim weiblich As Double = Hautoberflaeche(170, 70, 1, module_main.HautOberflächenBerechnungsart.Schlich)
        Assert.Equal(0.000975482 * (170 ^ 1.08) * (70 ^ 0.46), maennlich, 9)
        Assert.Equal(0.000579479 * (170 ^ 1.24) * (70 ^ 0.38), weiblich, 9)
    End Sub

    <Fact>
    Public Sub ExaktesAlter_zaehlt_volle_Jahre_bei_Aufnahme()
        Assert.Equal(69, ExaktesAlter(#6/15/1950#, #3/1/2020#))
        Assert.Equal(70, ExaktesAlter(#6/15/1950#, #6/15/2020#))
        Assert.Equal(69, ExaktesAlter(#3/1/1952#, #3/1/2021#))
    End Sub

    <Fact>
    Public Sub IstAktuell_prueft_die_Frist_nach_Intervall()
        Assert.True(IstAktuell(Now.Date.AddDays(-7), DateInterval.Day, 7, True))
        Assert.False(IstAktuell(Now.Date.AddDays(-8), DateInterval.Day, 7, True))
        Assert.False(IstAktuell(Now, DateInterval.Hour, 1, False))
    End Sub

    <Fact>
    Public Sub Rijndael_verschluesselt_mit_neuem_IV_und_entschluesselt_zurueck()
        Dim a As String = Encrytp_Rijndael("Hallo")
        Dim b As String = Encrytp_Rijndael("Hallo")
        Assert.Equal(44, a.Length)
        Assert.NotEqual(a, b)
        Assert.Equal("Hallo", Decrytp_Rijndael(a))
    End Sub

End Class
