CREATE VIEW [dbo].[viwLeistungslisteDetail] AS
SELECT pat.patid, pat.patNummer, pat.patIstWeiblich, pat.patGeburtstag, pat.patErstkontakt, pat.pataktiv, pat.patVersichertennummer,
    kk.gkvName AS KV, pp.perName1 AS PatientZuname, pp.perName2 AS PatientVorname, pp.perstr AS PatientStrasse, pp.perplz AS PatientPLZ,
    pp.perort AS PatientOrt, v.vlfDatumVon, v.vlfDatumBis, v.vlfZeitPatient, v.vlfZeitAngehoerige, v.vlfZeitSystemisch, v.vlfBeschreibung,
    v.vlfFahrtZeit, v.vlfKilometer, v.vlfHausbesuch, pt.titname AS PatientTitel, mt.titname AS MitarbeiterTitel,
    mp.perName1 AS MitarbeiterZuname, mp.perName2 AS MitarbeiterVorname, l.lsttext, v.vlfIstRufBereitschaft
FROM dbo.tblVerlauf v
    INNER JOIN dbo.tblPatienten pat ON v.vlf_patid = pat.patid
    INNER JOIN dbo.tblpersonen pp ON pat.pat_perid = pp.perid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
    LEFT JOIN dbo.tbltitel pt ON pp.per_titid = pt.titid
    LEFT JOIN dbo.tblMitarbeiter m ON v.vlf_mitid = m.mitid
    LEFT JOIN dbo.tblpersonen mp ON m.mit_perid = mp.perid
    LEFT JOIN dbo.tbltitel mt ON mp.per_titid = mt.titid
    LEFT JOIN dbo.tblleistungen l ON v.vlf_lstID = l.lstid
