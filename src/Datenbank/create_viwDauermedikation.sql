CREATE VIEW [dbo].[viwDauerMedikation] AS
SELECT d.mddid, d.mddName, d.mddGeneric, zd.mzdDosisOld, zd.mzdDosis, d.mdd_patid, d.mdd_mgrid, d.mddBemerkung, zd.mzdid, zp.mzpZeit,
    p.perName1, p.perName2, a.appname, i.indname, d.mddHinweis
FROM dbo.tblDauerMedikationen d
    INNER JOIN dbo.tblDauerMedikationenZeitplanDosis zd ON zd.mzd_mddid = d.mddid
    INNER JOIN dbo.tblDauerMedikationenZeitplan zp ON zd.mzd_mzpid = zp.mzpid
    INNER JOIN dbo.tblPatienten pat ON d.mdd_patid = pat.patid
    INNER JOIN dbo.tblpersonen p ON pat.pat_perid = p.perid
    LEFT JOIN dbo.tblApplikationen a ON d.mdd_appid = a.appid
    LEFT JOIN dbo.tblIndikationen i ON d.mdd_indid = i.indid
WHERE d.mddAbgesetztAm IS NULL
