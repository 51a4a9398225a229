CREATE VIEW [dbo].[viw_serienbrief] AS
SELECT p.perid, p.per_adaid, ad.adaname, an.anranrede, an.anrtext, an.anrBriefBeginnVertraut, t.titname, p.perName1, p.perName2,
    p.pername3, p.perfirma1, p.perfirma2, p.perfirma3, p.perabteilung, p.perstr, p.peradresszusatz, p.perpostfach, p.perplz_pf, p.perplz,
    p.perort, l.lndname, k.komeintrag AS Email
FROM dbo.tblpersonen p
    LEFT JOIN dbo.tbladressarten ad ON p.per_adaid = ad.adaid
    LEFT JOIN dbo.tblanreden an ON p.per_anrid = an.anrid
    LEFT JOIN dbo.tbltitel t ON p.per_titid = t.titid
    LEFT JOIN dbo.tbllaender l ON p.per_lndid = l.lndid
    LEFT JOIN dbo.tblkommunikation k ON k.kom_perid = p.perid AND k.kompriorität = 80
