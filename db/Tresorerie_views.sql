-- Saved queries of the company database that the Tresorerie_DataSet adapters select from.

-- Cash journal (Caisse journalière, Etat de la caisse): one row per operation of a cash register
-- (caisses_entreprise.caisse_idf, called compte_idf here), Encais = money in, Decais = money out,
-- both never Null. Counter sales (BC comptoir, VD vente détail) are paid cash at once, into the
-- default register 1; payments (reglement_cl / reglement_fr) and charges go to their caisse_idf;
-- Mouvements_de_caisse are deposits (depot) and withdrawals (retrait); a Transfer_Fond takes money
-- out of its source register and puts it into its destination register.
CREATE VIEW JC_Bon_Caisse AS
SELECT date_bon AS date_oper, IFNULL(nom_client, 'Vente comptoir') AS Tiers, mode_pmt.libelle_mp AS mode_pmt,
       total_vente AS Encais, 0 AS Decais, CAST(1 AS INTEGER) AS compte_idf, code_doc.libelle_doc || ' N° ' || num_Bon AS Obs
FROM (Ventes_bons LEFT JOIN mode_pmt ON Ventes_bons.idf_mp = mode_pmt.idf_mp)
     LEFT JOIN code_doc ON Ventes_bons.code_doc = code_doc.code_doc
WHERE Ventes_bons.code_doc IN ('BC', 'VD');

CREATE VIEW JC_Charges AS
SELECT charges.date_dep AS date_oper, charges.benificiere AS Tiers, mode_pmt.libelle_mp AS mode_pmt, 0 AS Encais,
       IFNULL(charges.mt_dep, 0) AS Decais, charges.caisse_idf AS compte_idf,
       IFNULL(nature_charges.libelle_doc, '') || IFNULL(' ' || charges.observation, '') AS Obs
FROM (charges LEFT JOIN mode_pmt ON charges.idf_mp = mode_pmt.idf_mp)
     LEFT JOIN nature_charges ON charges.code_doc = nature_charges.code_doc;

CREATE VIEW JC_Reg_Client AS
SELECT reglement_cl.date_reg AS date_oper, client.nom_client AS Tiers, mode_pmt.libelle_mp AS mode_pmt,
       IFNULL(reglement_cl.montant, 0) AS Encais, 0 AS Decais, reglement_cl.caisse_idf AS compte_idf, reglement_cl.n_piece AS Obs
FROM (reglement_cl LEFT JOIN client ON reglement_cl.idf_client = client.idf_client)
     LEFT JOIN mode_pmt ON reglement_cl.idf_mp = mode_pmt.idf_mp;

CREATE VIEW JC_reg_Four AS
SELECT reglement_fr.date_reg AS date_oper, fournisseur.nom_four AS Tiers, mode_pmt.libelle_mp AS Mode_pmt, 0 AS Encais,
       IFNULL(reglement_fr.montant, 0) AS Decais, reglement_fr.caisse_idf AS compte_idf, reglement_fr.n_piece AS Obs
FROM (reglement_fr LEFT JOIN fournisseur ON reglement_fr.idf_four = fournisseur.idf_four)
     LEFT JOIN mode_pmt ON reglement_fr.idf_mp = mode_pmt.idf_mp;

CREATE VIEW JC_Encaissement AS
SELECT date_caisse AS date_oper, 'Dépôt' AS Tiers, NULL AS mode_pmt, IFNULL(montant_caisse, 0) AS Encais, 0 AS decais,
       compte_idf, observation AS obs
FROM Mouvements_de_caisse WHERE depot = 1;

CREATE VIEW JC_decaissement AS
SELECT date_caisse AS date_oper, 'Retrait' AS Tiers, NULL AS mode_pmt, 0 AS Encais, IFNULL(montant_caisse, 0) AS decais,
       compte_idf, observation AS obs
FROM Mouvements_de_caisse WHERE retrait = 1;

CREATE VIEW JC_Transfert_Fond_Decais AS
SELECT Transfer_Fond.date_trans AS date_oper, 'Transfert vers ' || IFNULL(caisses_entreprise.libelle, '') AS Tiers,
       NULL AS mode_pmt, 0 AS Encais, IFNULL(Transfer_Fond.montant, 0) AS Decais,
       Transfer_Fond.caisse_source_id AS compte_idf, Transfer_Fond.observation AS Obs
FROM Transfer_Fond LEFT JOIN caisses_entreprise ON Transfer_Fond.caisse_destin_id = caisses_entreprise.caisse_idf;

CREATE VIEW JC_transfert_Fond_Encais AS
SELECT Transfer_Fond.date_trans AS date_oper, 'Transfert de ' || IFNULL(caisses_entreprise.libelle, '') AS Tiers,
       NULL AS mode_pmt, IFNULL(Transfer_Fond.montant, 0) AS Encais, 0 AS Decais,
       Transfer_Fond.caisse_destin_id AS compte_idf, Transfer_Fond.observation AS Obs
FROM Transfer_Fond LEFT JOIN caisses_entreprise ON Transfer_Fond.caisse_source_id = caisses_entreprise.caisse_idf;

-- All the operations of the cash journal (the union tot_recette reads).
CREATE VIEW Journal_caisse AS
SELECT date_oper, Tiers, mode_pmt, Encais, Decais, compte_idf, Obs FROM JC_Bon_Caisse
UNION ALL SELECT date_oper, Tiers, mode_pmt, Encais, decais, compte_idf, Obs FROM JC_Charges
UNION ALL SELECT date_oper, Tiers, mode_pmt, Encais, Decais, compte_idf, Obs FROM JC_Reg_Client
UNION ALL SELECT date_oper, Tiers, Mode_pmt, Encais, Decais, compte_idf, Obs FROM JC_reg_Four
UNION ALL SELECT date_oper, Tiers, mode_pmt, Encais, decais, compte_idf, obs FROM JC_Encaissement
UNION ALL SELECT date_oper, Tiers, mode_pmt, Encais, Decais, compte_idf, Obs FROM JC_Transfert_Fond_Decais
UNION ALL SELECT date_oper, Tiers, mode_pmt, Encais, Decais, compte_idf, Obs FROM JC_transfert_Fond_Encais
UNION ALL SELECT date_oper, Tiers, mode_pmt, Encais, decais, compte_idf, obs FROM JC_decaissement;

-- Balance of each client and supplier for the current exercice (preferences.ex), with the same
-- documents and amounts as ete_credit_client / Etat_credit_fournisseur: solde_initial
-- (credit_init_*), sales BL, FC, BC, VD (TTC - discount + stamp duty, Ventes_bons) or receipts BR
-- (Achats_bons), payments (reglement_cl / reglement_fr), returns AC, FA or AF (TTC - discount);
-- solde_final = solde_initial + sales - payments - returns.
CREATE VIEW Soldes_clients AS
SELECT client.idf_client, client.code_client, client.nom_client, client.tel_client, client.idf_four,
       IFNULL((SELECT SUM(montant) FROM credit_init_client c WHERE c.idf_client = client.idf_client
               AND c.ex = (SELECT ex FROM preferences)), 0) AS solde_initial,
       IFNULL((SELECT SUM(total_vente) FROM Ventes_bons v WHERE v.idf_client = client.idf_client
               AND (v.code_doc = 'BL' AND IFNULL(v.Num_Fact_Achat, '') = '' OR v.code_doc IN ('FC', 'BC', 'VD')) AND v.ex = (SELECT ex FROM preferences)), 0) AS tot_ventes,
       IFNULL((SELECT SUM(montant) FROM reglement_cl r WHERE r.idf_client = client.idf_client
               AND r.ex = (SELECT ex FROM preferences)), 0) AS total_reg,
       IFNULL((SELECT SUM(total_Retour) FROM Ventes_bons v WHERE v.idf_client = client.idf_client
               AND v.code_doc IN ('AC', 'FA') AND v.ex = (SELECT ex FROM preferences)), 0) AS tot_montant_retour
FROM client;

CREATE VIEW Soldes_fournisseurs AS
SELECT fournisseur.idf_four, fournisseur.code_Four, fournisseur.nom_four, fournisseur.tel_four,
       IFNULL((SELECT SUM(montant) FROM credit_init_four c WHERE c.idf_four = fournisseur.idf_four
               AND c.ex = (SELECT ex FROM preferences)), 0) AS solde_initial,
       IFNULL((SELECT SUM(total_achat) FROM Achats_bons a WHERE a.idf_four = fournisseur.idf_four
               AND a.code_doc = 'BR' AND a.ex = (SELECT ex FROM preferences)), 0) AS total_achat,
       IFNULL((SELECT SUM(montant) FROM reglement_fr r WHERE r.idf_four = fournisseur.idf_four
               AND r.ex = (SELECT ex FROM preferences)), 0) AS tot_reglement,
       IFNULL((SELECT SUM(total_Retour) FROM Achats_bons a WHERE a.idf_four = fournisseur.idf_four
               AND a.code_doc = 'AF' AND a.ex = (SELECT ex FROM preferences)), 0) AS tot_ret_four
FROM fournisseur;

-- Client balances; dettes = what the company owes the client as a supplier (client.idf_four), 0
-- when he is none.
CREATE VIEW Etat_des_creances_global AS
SELECT Soldes_clients.idf_client, Soldes_clients.code_client, Soldes_clients.nom_client, Soldes_clients.tel_client,
       Soldes_clients.solde_initial, Soldes_clients.tot_ventes, Soldes_clients.total_reg, Soldes_clients.tot_montant_retour,
       ROUND(Soldes_clients.solde_initial + Soldes_clients.tot_ventes - Soldes_clients.total_reg - Soldes_clients.tot_montant_retour, 2) AS solde_final,
       IFNULL(ROUND(Soldes_fournisseurs.solde_initial + Soldes_fournisseurs.total_achat - Soldes_fournisseurs.tot_reglement - Soldes_fournisseurs.tot_ret_four, 2), 0) AS dettes
FROM Soldes_clients LEFT JOIN Soldes_fournisseurs ON Soldes_clients.idf_four = Soldes_fournisseurs.idf_four;

-- Supplier balances; creances = what the supplier owes the company as a client (the clients whose
-- idf_four is this supplier), Null when he is no client.
CREATE VIEW Etat_des_dettes_Global AS
SELECT Soldes_fournisseurs.idf_four, Soldes_fournisseurs.code_Four, Soldes_fournisseurs.nom_four, Soldes_fournisseurs.tel_four,
       Soldes_fournisseurs.solde_initial, Soldes_fournisseurs.total_achat, Soldes_fournisseurs.tot_reglement, Soldes_fournisseurs.tot_ret_four,
       ROUND(Soldes_fournisseurs.solde_initial + Soldes_fournisseurs.total_achat - Soldes_fournisseurs.tot_reglement - Soldes_fournisseurs.tot_ret_four, 2) AS solde_final,
       (SELECT ROUND(SUM(solde_initial + tot_ventes - total_reg - tot_montant_retour), 2) FROM Soldes_clients
        WHERE Soldes_clients.idf_four = Soldes_fournisseurs.idf_four) AS creances
FROM Soldes_fournisseurs;
