-- Saved queries of the company database that the DataSet_Divers adapters select from.

-- Stock rule, the one place it is written: the lines of the documents that move stock, with
-- sens +1 for entries (BR réception, AC retour client, BP entrée, ID inventaire initial, RS
-- régularisation counted up) and -1 for exits (BL, FC, BC comptoir, VD vente détail, AF retour
-- fournisseur, BS sortie, CB avarie, RS counted down, BT transfert from its article); a transfer also
-- enters the article of the same reference in the destination store (Mouvements.idf_depo).
-- Quantities in nbr_carton. Other documents (DA, CF, CC, FP, FR, FA) leave stock unchanged.
-- A BL once invoiced (Facture de vente "Choisir des BL" writes the invoice's number in its
-- Num_Fact_Achat) counts no more, here nor in the sales and client-debt views: its invoice does.
CREATE VIEW Lignes_stock AS
SELECT d.idf_prod, m.mvt_idf, m.code_doc, m.ex, m.date_bon,
       CASE WHEN m.code_doc IN ('BR', 'AC', 'BP', 'ID') THEN 1 WHEN m.code_doc = 'RS' AND d.nbr_carton >= 0 THEN 1 ELSE -1 END AS sens,
       CASE WHEN m.code_doc = 'RS' THEN ABS(d.nbr_carton) ELSE d.nbr_carton END AS qte, d.prix_achat, d.prix_vente
FROM Mouvements_Detail d INNER JOIN Mouvements m ON d.mvt_idf = m.mvt_idf
WHERE m.code_doc IN ('BR', 'AC', 'BP', 'ID', 'FC', 'BC', 'VD', 'AF', 'BS', 'CB', 'RS', 'BT')
   OR m.code_doc = 'BL' AND IFNULL(m.Num_Fact_Achat, '') = ''
UNION ALL
SELECT dest.idf_prod, m.mvt_idf, m.code_doc, m.ex, m.date_bon, 1, d.nbr_carton, d.prix_achat, d.prix_vente
FROM ((Mouvements_Detail d INNER JOIN Mouvements m ON d.mvt_idf = m.mvt_idf)
      INNER JOIN produit src ON d.idf_prod = src.idf_prod)
      INNER JOIN produit dest ON dest.ref_prod = src.ref_prod AND dest.mag_idf = m.idf_depo
WHERE m.code_doc = 'BT';

-- Stock of each product for the current exercice (preferences.ex).
CREATE VIEW Etat_stock_produits AS
SELECT produit.idf_prod, produit.ref_prod, produit.libelle_prod, produit.idf_fam, produit.mag_idf, unite_mesure.Lib_um AS UM,
       IFNULL((SELECT SUM(Lignes_stock.sens * Lignes_stock.qte) FROM Lignes_stock
               WHERE Lignes_stock.idf_prod = produit.idf_prod AND Lignes_stock.ex = (SELECT ex FROM preferences)), 0) AS Quantite_en_stock,
       produit.pu_ht_detail, produit.pu_ht_gros, produit.pu_achat
FROM produit LEFT JOIN unite_mesure ON produit.idf_um = unite_mesure.idf_um;

-- Client orders (CC) not delivered yet; delai = days left until the delivery date.
CREATE VIEW commandes_actives AS
SELECT Mouvements.mvt_idf, Mouvements.num_Bon, Mouvements.date_bon, Mouvements.code_doc, Mouvements.ex, client.nom_client,
       Mouvements.date_liv_cmd AS date_livraison, Mouvements.idf_user, Mouvements.montant_remise, Mouvements.Total_Bon,
       Mouvements.valider, Mouvements.date_liv_cmd,
       CAST(julianday(date(Mouvements.date_liv_cmd)) - julianday(date('now', 'localtime')) AS INTEGER) AS delai
FROM Mouvements LEFT JOIN client ON Mouvements.idf_client = client.idf_client
WHERE Mouvements.code_doc = 'CC' AND (Mouvements.livrer = 0 OR Mouvements.livrer IS NULL);

-- Client orders not delivered whose delivery date is past; delai = days late.
CREATE VIEW commandes_depassees AS
SELECT Mouvements.mvt_idf, Mouvements.num_Bon, Mouvements.date_bon, Mouvements.code_doc, Mouvements.ex, client.nom_client,
       Mouvements.date_liv_cmd AS date_livraison, Mouvements.idf_user, Mouvements.montant_remise, Mouvements.Total_Bon,
       Mouvements.valider, Mouvements.date_liv_cmd,
       CAST(julianday(date('now', 'localtime')) - julianday(date(Mouvements.date_liv_cmd)) AS INTEGER) AS delai
FROM Mouvements LEFT JOIN client ON Mouvements.idf_client = client.idf_client
WHERE Mouvements.code_doc = 'CC' AND (Mouvements.livrer = 0 OR Mouvements.livrer IS NULL)
  AND date(Mouvements.date_liv_cmd) < date('now', 'localtime');

-- Sales invoices (FC), for picking the invoices of a credit note.
CREATE VIEW Liste_Factures AS
SELECT mvt_idf, num_Bon AS N_FACT, date_bon AS DATE_FACT, ex, idf_client FROM Mouvements WHERE code_doc = 'FC';

-- Amounts of each document from its lines (Mouvements.Total_Bon is not kept up to date by the
-- forms): HT after the line discount, and its VAT, at sale and at purchase prices.
CREATE VIEW Montants_bons AS
SELECT mvt_idf,
       SUM(nbr_carton * prix_vente * (1 - taux_remise / 100.0)) AS HT_vente,
       SUM(nbr_carton * prix_vente * (1 - taux_remise / 100.0) * taux_tva / 100.0) AS TVA_vente,
       SUM(nbr_carton * prix_achat * (1 - taux_remise / 100.0)) AS HT_achat,
       SUM(nbr_carton * prix_achat * (1 - taux_remise / 100.0) * taux_tva / 100.0) AS TVA_achat
FROM Mouvements_Detail GROUP BY mvt_idf;

-- Client documents with their client, amounts and payments: total_vente = TTC - discount of the
-- document + stamp duty (as ete_credit_client), tot_reg = the client payments tied to the document
-- (reglement_cl.mvt_idf), total_Retour = TTC - discount (returns and credit notes).
CREATE VIEW Ventes_bons AS
SELECT Mouvements.mvt_idf, Mouvements.num_Bon, Mouvements.date_bon, Mouvements.code_doc, Mouvements.ex, Mouvements.idf_client,
       client.code_client, client.nom_client, client.adresse_client, Mouvements.idf_mp, Mouvements.Num_Fact_Achat, Mouvements.montant_timbre, Mouvements.N_cheque,
       ROUND(IFNULL(Montants_bons.HT_vente, 0), 2) AS HT, ROUND(IFNULL(Montants_bons.TVA_vente, 0), 2) AS TVA,
       ROUND(IFNULL(Montants_bons.HT_vente + Montants_bons.TVA_vente, 0) - IFNULL(Mouvements.montant_remise, 0) + IFNULL(Mouvements.montant_timbre, 0), 2) AS total_vente,
       ROUND(IFNULL(Montants_bons.HT_vente + Montants_bons.TVA_vente, 0) - IFNULL(Mouvements.montant_remise, 0), 2) AS total_Retour,
       IFNULL((SELECT SUM(reglement_cl.montant) FROM reglement_cl WHERE reglement_cl.mvt_idf = Mouvements.mvt_idf), 0) AS tot_reg
FROM (Mouvements LEFT JOIN client ON Mouvements.idf_client = client.idf_client)
     LEFT JOIN Montants_bons ON Montants_bons.mvt_idf = Mouvements.mvt_idf;

-- Delivery notes (BL) with what is left to pay.
CREATE VIEW liste_BL_1 AS
SELECT mvt_idf, num_Bon, date_bon, code_client, idf_client, nom_client, adresse_client, total_vente, tot_reg,
       total_vente - tot_reg AS reste_a_regler, ex
FROM Ventes_bons WHERE code_doc = 'BL';

-- Sales invoices (FC) with HT, VAT, stamp duty and what is left to pay.
CREATE VIEW liste_FC AS
SELECT mvt_idf, num_Bon, date_bon, code_client, idf_client, nom_client, adresse_client, total_vente, tot_reg,
       total_vente - tot_reg AS reste_a_regler, ex, idf_mp, montant_timbre, N_cheque, HT, TVA
FROM Ventes_bons WHERE code_doc = 'FC';

-- Client ledger: the documents that make the client owe (BL, FC, BC, VD, as ete_credit_client),
-- every exercice, with the payment method.
CREATE VIEW ventes_par_client AS
SELECT Ventes_bons.mvt_idf, Ventes_bons.num_Bon, Ventes_bons.date_bon, Ventes_bons.code_client, Ventes_bons.nom_client,
       Ventes_bons.adresse_client, Ventes_bons.tot_reg, Ventes_bons.total_vente, Ventes_bons.idf_client,
       Ventes_bons.total_vente - Ventes_bons.tot_reg AS reste_a_regler, Ventes_bons.ex, Ventes_bons.code_doc,
       mode_pmt.libelle_mp AS mode_pmt
FROM Ventes_bons LEFT JOIN mode_pmt ON Ventes_bons.idf_mp = mode_pmt.idf_mp
WHERE Ventes_bons.code_doc = 'BL' AND IFNULL(Ventes_bons.Num_Fact_Achat, '') = '' OR Ventes_bons.code_doc IN ('FC', 'BC', 'VD');

-- Client returns (AC) and credit notes (FA).
CREATE VIEW Liste_AC AS
SELECT mvt_idf, num_Bon, date_bon, total_Retour, nom_client, adresse_client, code_client, idf_client, ex, code_doc
FROM Ventes_bons WHERE code_doc IN ('AC', 'FA');

-- Supplier documents with their supplier, amounts and payments (as Etat_credit_fournisseur):
-- total_achat = TTC at purchase price - discount + stamp duty, tot_reg = reglement_fr tied to it.
CREATE VIEW Achats_bons AS
SELECT Mouvements.mvt_idf, Mouvements.num_Bon, Mouvements.date_bon, Mouvements.code_doc, Mouvements.ex, Mouvements.idf_four,
       fournisseur.code_Four, fournisseur.nom_four, Mouvements.Num_Fact_Achat, Mouvements.Date_Fact_Achat, Mouvements.Observation,
       ROUND(IFNULL(Montants_bons.HT_achat + Montants_bons.TVA_achat, 0) - IFNULL(Mouvements.montant_remise, 0) + IFNULL(Mouvements.montant_timbre, 0), 2) AS total_achat,
       ROUND(IFNULL(Montants_bons.HT_achat + Montants_bons.TVA_achat, 0) - IFNULL(Mouvements.montant_remise, 0), 2) AS total_Retour,
       IFNULL((SELECT SUM(reglement_fr.montant) FROM reglement_fr WHERE reglement_fr.mvt_idf = Mouvements.mvt_idf), 0) AS tot_reg
FROM (Mouvements LEFT JOIN fournisseur ON Mouvements.idf_four = fournisseur.idf_four)
     LEFT JOIN Montants_bons ON Montants_bons.mvt_idf = Mouvements.mvt_idf;

-- Receipts (BR); Total_Bon is the amount of the receipt.
CREATE VIEW Liste_BR AS
SELECT mvt_idf, num_Bon, date_bon, code_doc, ex, idf_four, nom_four, Num_Fact_Achat, Date_Fact_Achat, Observation,
       total_achat AS Total_Bon
FROM Achats_bons WHERE code_doc = 'BR';

-- Supplier ledger: receipts (BR) of every exercice with what is left to pay.
CREATE VIEW Achats_par_fournisseur AS
SELECT mvt_idf, num_Bon, date_bon, code_Four AS code_four, nom_four, tot_reg, total_achat, idf_four,
       total_achat - tot_reg AS reste_a_regler, ex, code_doc
FROM Achats_bons WHERE code_doc = 'BR';

-- Returns to suppliers (AF).
CREATE VIEW Liste_AF AS
SELECT mvt_idf, num_Bon, date_bon, total_Retour, code_Four, idf_four, ex
FROM Achats_bons WHERE code_doc = 'AF';

-- Products for purchase documents, with their unit and idf_four = the supplier of the product's
-- last receipt (BR), which the receipt form filters on.
CREATE VIEW produit_matiere AS
SELECT produit.idf_prod, produit.ref_prod, produit.libelle_prod, produit.idf_fam, produit.mag_idf, produit.idf_um, produit.colisage,
       produit.taux_tva, produit.pu_achat, produit.pu_ht_gros, produit.marge_g, produit.pu_ht_detail, produit.marge_d,
       produit.pu_ht_dmgros, produit.marge_dmgros, produit.pu_ht_rvd, produit.marge_rvd, produit.stock_min, produit.stock_max,
       produit.ref_piece_four, unite_mesure.Lib_um AS UM,
       (SELECT Mouvements.idf_four FROM Mouvements WHERE Mouvements.mvt_idf =
            (SELECT MAX(Lignes_stock.mvt_idf) FROM Lignes_stock
             WHERE Lignes_stock.idf_prod = produit.idf_prod AND Lignes_stock.code_doc = 'BR')) AS idf_four
FROM produit LEFT JOIN unite_mesure ON produit.idf_um = unite_mesure.idf_um;
