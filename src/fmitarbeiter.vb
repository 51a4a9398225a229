Imports ucEventTools
Imports selvolio.Sql
Imports selvolio.XMLConfigTools

Public Class fmitarbeiter

#Region "Private Objekte"
	Private ucdetail As New uc_mitarbeiter
#End Region

	Private Sub fmitarbeiter_Load(ByVal sender As System.Object, _
				ByVal e As System.EventArgs) Handles MyBase.Load
		Detailbereich = ucdetail
		' Replaces the SucheText set from resources in InitializeComponent, so this string wins.
		SucheText = "Suchen Sie nach dem Namen und dem Ort, indem Sie den die beiden Begriffe mit Semikolon trennen. Das Symbol '*' steht für eine Wildcard. 'Sch*' wird ihnen also 'Schmidt' und 'Schneider' als Ergebnis anzeigen."
		' The detail panel starts disabled when the window loads.
		ucdetail.Enable(False)
	End Sub

End Class
