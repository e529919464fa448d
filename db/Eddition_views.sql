-- Views standing in for the Access saved queries that the DataSet_Eddition adapters select from
-- (tiers credit statements). One row per operation of the current exercise (preferences.ex):
-- montant = what the tiers owes / is owed, recette = what was paid back.

CREATE VIEW ete_credit_client AS
SELECT idf_client, 'Solde initial' AS num_bon, datetime('20' || ex || '-01-01') AS date_bon,
       montant, 0 AS recette, NULL AS n_piece
FROM credit_init_client WHERE ex = (SELECT ex FROM preferences)
UNION ALL
SELECT m.idf_client, m.num_Bon, m.date_bon,
       (SELECT SUM(d.nbr_carton * d.prix_vente * (1 + d.taux_tva / 100.0) * (1 - d.taux_remise / 100.0))
        FROM Mouvements_Detail d WHERE d.mvt_idf = m.mvt_idf) - IFNULL(m.montant_remise, 0) + IFNULL(m.montant_timbre, 0),
       0, m.N_cheque
FROM Mouvements m WHERE (m.code_doc = 'BL' AND IFNULL(m.Num_Fact_Achat, '') = '' OR m.code_doc IN ('FC', 'BC', 'VD')) AND m.ex = (SELECT ex FROM preferences)
UNION ALL
SELECT m.idf_client, m.num_Bon, m.date_bon, 0,
       (SELECT SUM(d.nbr_carton * d.prix_vente * (1 + d.taux_tva / 100.0) * (1 - d.taux_remise / 100.0))
        FROM Mouvements_Detail d WHERE d.mvt_idf = m.mvt_idf) - IFNULL(m.montant_remise, 0),
       m.N_cheque
FROM Mouvements m WHERE m.code_doc IN ('AC', 'FA') AND m.ex = (SELECT ex FROM preferences)
UNION ALL
SELECT idf_client, 'Règlement', date_reg, 0, montant, n_piece
FROM reglement_cl WHERE ex = (SELECT ex FROM preferences);

CREATE VIEW Etat_credit_fournisseur AS
SELECT idf_four, 'Solde initial' AS num_bon, datetime('20' || ex || '-01-01') AS date_bon,
       montant, 0 AS recette, NULL AS n_piece
FROM credit_init_four WHERE ex = (SELECT ex FROM preferences)
UNION ALL
SELECT m.idf_four, m.num_Bon, m.date_bon,
       (SELECT SUM(d.nbr_carton * d.prix_achat * (1 + d.taux_tva / 100.0) * (1 - d.taux_remise / 100.0))
        FROM Mouvements_Detail d WHERE d.mvt_idf = m.mvt_idf) - IFNULL(m.montant_remise, 0) + IFNULL(m.montant_timbre, 0),
       0, m.N_cheque
FROM Mouvements m WHERE m.code_doc = 'BR' AND m.ex = (SELECT ex FROM preferences)
UNION ALL
SELECT m.idf_four, m.num_Bon, m.date_bon, 0,
       (SELECT SUM(d.nbr_carton * d.prix_achat * (1 + d.taux_tva / 100.0) * (1 - d.taux_remise / 100.0))
        FROM Mouvements_Detail d WHERE d.mvt_idf = m.mvt_idf) - IFNULL(m.montant_remise, 0),
       m.N_cheque
FROM Mouvements m WHERE m.code_doc = 'AF' AND m.ex = (SELECT ex FROM preferences)
UNION ALL
SELECT idf_four, 'Règlement', date_reg, 0, montant, n_piece
FROM reglement_fr WHERE ex = (SELECT ex FROM preferences);
