CREATE VIEW [dbo].[viwPumpenInhalte] AS
SELECT pn.pmn_patid, pn.pmnid, pn.pmnName, pn.pmnIstMM, pn.pmnmlpromm, ph.pmhid, ph.pmhLaufrateml, ph.pmhLaufratemm, ph.pmhBolus,
    ph.pmhSperrzeit, ph.pmhKassettengroesse, ph.pmhBolusPerH, ph.pmhmlGesamt, ph.pmhLaeuftab, ph.pmhLaeuftBis, inh.pmiid, inh.pmi_rllid,
    r.rllStandardMedikament, r.rllWirkstoffe, r.rllWirkstoffMenge, r.rllDarreichungsform, e.eihBezeichnung, inh.pmiDosis24h, inh.pmiDosis24hOrg,
    inh.pmiSchmerzverlauf, inh.pmiBemerkung, inh.pmiuser, inh.pmiuserChangeDate, inh.pmiuserGenehmigt, inh.pmiGenehmigtDatum
FROM dbo.tblPumpeName pn
    INNER JOIN dbo.tblPumpenHeader ph ON ph.pmh_pmnid = pn.pmnid
    INNER JOIN dbo.tblPumpenInhalte inh ON inh.pmi_pmhid = ph.pmhid
    LEFT JOIN dbo.tblRoteListeLight r ON inh.pmi_rllid = r.rllid
    LEFT JOIN dbo.tblEinheiten e ON r.rll_eihID = e.eihID
