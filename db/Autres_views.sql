-- Saved queries of the company database that the Autres_DataSet adapters select from: the lines of
-- the detailed client and supplier credit statements (Etat_credit_client_detail,
-- Etat_credit_four_detail) for the current exercice (preferences.ex). Same documents and amounts as
-- ete_credit_client / Etat_credit_fournisseur (db/Eddition_views.sql), one row per document line:
-- montant = what the tiers owes (line TTC after the line discount; a document's stamp duty on a row
-- of its own), recette = what was paid or returned (returns and credit notes: one row per document,
-- TTC - document discount). The document discount of sales and receipts is not on the lines: the
-- reports take it from Total_remise_client / Total_remise_fournisseur.

CREATE VIEW [_solde_init_client_1] AS
SELECT idf_client, 'Solde initial' AS num_bon, datetime('20' || ex || '-01-01') AS date_bon, montant, 0 AS recette,
       NULL AS n_piece, 'Solde initial' AS libelle_prod, NULL AS qtite, NULL AS pu
FROM credit_init_client WHERE ex = (SELECT ex FROM preferences);

CREATE VIEW [_ventes_client_1] AS
SELECT Mouvements.idf_client, Mouvements.num_Bon, Mouvements.date_bon,
       Mouvements_Detail.nbr_carton * Mouvements_Detail.prix_vente * (1 + Mouvements_Detail.taux_tva / 100.0) * (1 - Mouvements_Detail.taux_remise / 100.0) AS montant,
       0 AS recette, Mouvements.N_cheque AS n_piece, Mouvements_Detail.libelle_prod, Mouvements_Detail.nbr_carton AS qtite,
       Mouvements_Detail.prix_vente AS pu
FROM Mouvements_Detail INNER JOIN Mouvements ON Mouvements_Detail.mvt_idf = Mouvements.mvt_idf
WHERE (Mouvements.code_doc = 'BL' AND IFNULL(Mouvements.Num_Fact_Achat, '') = '' OR Mouvements.code_doc IN ('FC', 'BC', 'VD')) AND Mouvements.ex = (SELECT ex FROM preferences)
UNION ALL
SELECT idf_client, num_Bon, date_bon, montant_timbre, 0, N_cheque, 'Droit de timbre', NULL, NULL
FROM Mouvements
WHERE (code_doc = 'BL' AND IFNULL(Num_Fact_Achat, '') = '' OR code_doc IN ('FC', 'BC', 'VD')) AND IFNULL(montant_timbre, 0) <> 0 AND ex = (SELECT ex FROM preferences)
UNION ALL
SELECT Mouvements.idf_client, Mouvements.num_Bon, Mouvements.date_bon, 0,
       IFNULL((SELECT SUM(d.nbr_carton * d.prix_vente * (1 + d.taux_tva / 100.0) * (1 - d.taux_remise / 100.0))
               FROM Mouvements_Detail d WHERE d.mvt_idf = Mouvements.mvt_idf), 0) - IFNULL(Mouvements.montant_remise, 0),
       Mouvements.N_cheque, code_doc.libelle_doc, NULL, NULL
FROM Mouvements LEFT JOIN code_doc ON Mouvements.code_doc = code_doc.code_doc
WHERE Mouvements.code_doc IN ('AC', 'FA') AND Mouvements.ex = (SELECT ex FROM preferences);

CREATE VIEW [_reglement_client_1] AS
SELECT reglement_cl.idf_client, 'Règlement' AS num_bon, reglement_cl.date_reg AS date_bon, 0 AS montant,
       reglement_cl.montant AS recette, reglement_cl.n_piece, mode_pmt.libelle_mp AS libelle_prod, NULL AS qtite, NULL AS pu
FROM reglement_cl LEFT JOIN mode_pmt ON reglement_cl.idf_mp = mode_pmt.idf_mp
WHERE reglement_cl.ex = (SELECT ex FROM preferences);

CREATE VIEW [_solde_init_four_1] AS
SELECT idf_four, 'Solde initial' AS num_bon, datetime('20' || ex || '-01-01') AS date_bon, montant, 0 AS recette,
       NULL AS n_piece, 'Solde initial' AS libelle_prod, NULL AS qtite, NULL AS pu
FROM credit_init_four WHERE ex = (SELECT ex FROM preferences);

CREATE VIEW [_achats_fournisseur_1] AS
SELECT Mouvements.idf_four, Mouvements.num_Bon, Mouvements.date_bon,
       Mouvements_Detail.nbr_carton * Mouvements_Detail.prix_achat * (1 + Mouvements_Detail.taux_tva / 100.0) * (1 - Mouvements_Detail.taux_remise / 100.0) AS montant,
       0 AS recette, Mouvements.N_cheque AS n_piece, Mouvements_Detail.libelle_prod, Mouvements_Detail.nbr_carton AS qtite,
       Mouvements_Detail.prix_achat AS pu
FROM Mouvements_Detail INNER JOIN Mouvements ON Mouvements_Detail.mvt_idf = Mouvements.mvt_idf
WHERE Mouvements.code_doc = 'BR' AND Mouvements.ex = (SELECT ex FROM preferences)
UNION ALL
SELECT idf_four, num_Bon, date_bon, montant_timbre, 0, N_cheque, 'Droit de timbre', NULL, NULL
FROM Mouvements
WHERE code_doc = 'BR' AND IFNULL(montant_timbre, 0) <> 0 AND ex = (SELECT ex FROM preferences)
UNION ALL
SELECT Mouvements.idf_four, Mouvements.num_Bon, Mouvements.date_bon, 0,
       IFNULL((SELECT SUM(d.nbr_carton * d.prix_achat * (1 + d.taux_tva / 100.0) * (1 - d.taux_remise / 100.0))
               FROM Mouvements_Detail d WHERE d.mvt_idf = Mouvements.mvt_idf), 0) - IFNULL(Mouvements.montant_remise, 0),
       Mouvements.N_cheque, code_doc.libelle_doc, NULL, NULL
FROM Mouvements LEFT JOIN code_doc ON Mouvements.code_doc = code_doc.code_doc
WHERE Mouvements.code_doc = 'AF' AND Mouvements.ex = (SELECT ex FROM preferences);

CREATE VIEW [_reglement_fournisseur_1] AS
SELECT reglement_fr.idf_four, 'Règlement' AS num_bon, reglement_fr.date_reg AS date_bon, 0 AS montant,
       reglement_fr.montant AS recette, reglement_fr.n_piece, mode_pmt.libelle_mp AS libelle_prod, NULL AS qtite, NULL AS pu
FROM reglement_fr LEFT JOIN mode_pmt ON reglement_fr.idf_mp = mode_pmt.idf_mp
WHERE reglement_fr.ex = (SELECT ex FROM preferences);
