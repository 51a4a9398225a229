CREATE VIEW [dbo].[viwPatienten] AS
SELECT pat.patid, pat.patNummer, p.perid, p.perName1, p.perName2, ISNULL(p.perName1, '') + ', ' + ISNULL(p.perName2, '') AS patName, p.pername3, p.perfirma1, p.perfirma2, p.perfirma3,
    p.perplz, p.perplz_pf, p.perstr, p.peradresszusatz, p.perpostfach, p.perort, p.persprache, p.per_lndid, p.per_adaid, p.perabteilung,
    p.per_anrid, p.per_titid, p.perkommentar, p.permoddate, p.perinsertdate, p.perinsertuser, ks.kstStatus, t.titname, kk.gkvName,
    kk.gkvBetriebsNummer, pat.patIstWeiblich, pat.patGeburtstag, pat.patVersichertennummer, pat.patBemDeckblatt, pat.patAbgerechnet,
    pat.patErstkontakt, pat.pataktiv, pat.patZuzahlungsBefreit, pat.pat_vmaidVV, pat.pat_vmaidPV
FROM dbo.tblPatienten pat
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tblKassenStatus ks ON pat.pat_kstid = ks.kstid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
    LEFT JOIN dbo.tblKrankenkassen kk ON pat.pat_gkvid = kk.gkvid
