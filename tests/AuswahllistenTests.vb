Imports dradedor._SAPV_QUATALINDataSetTableAdapters

' The look-up lists (Verwaltung, Auswahllisten) keep their rows in the typed DataSet and save them
' through its TableAdapters.
<Collection("Datenbank")>
Public Class AuswahllistenTests
    Private ReadOnly db As Datenbank

    Public Sub New(ByVal db As Datenbank)
        Me.db = db
    End Sub

    <Fact>
    Public Sub Neue_geaenderte_und_geloeschte_Zeilen_werden_gespeichert()
        Dim ds As New _SAPV_QUATALINDataSet
        Dim ta As New tblEinheitenTableAdapter
        ta.Fill(ds.tblEinheiten)
        Dim anzahl As Integer = ds.tblEinheiten.Count
        Dim neu = ds.tblEinheiten.NewtblEinheitenRow
        neu.eihBezeichnung = "ml"
        ds.tblEinheiten.AddtblEinheitenRow(neu)
        ta.Update(ds.tblEinheiten)

        Dim wieder As New _SAPV_QUATALINDataSet
        ta.Fill(wieder.tblEinheiten)
        Dim zeile = wieder.tblEinheiten.Single(Function(r) r.eihBezeichnung = "ml")
        Assert.Equal(anzahl + 1, wieder.tblEinheiten.Count)
        zeile.eihBezeichnung = "Milliliter"
        ta.Update(wieder.tblEinheiten)
        Assert.Equal(1, ta.GetData.Where(Function(r) r.eihBezeichnung = "Milliliter").Count)

        wieder.tblEinheiten.Single(Function(r) r.eihBezeichnung = "Milliliter").Delete()
        ta.Update(wieder.tblEinheiten)
        Assert.Equal(anzahl, ta.GetData.Count)
    End Sub
End Class
