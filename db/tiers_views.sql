-- Saved queries of the company database that the DataSet_tiers adapters select from.
-- Stock comes from Lignes_stock (db/Divers_views.sql, where the stock rule is written), amounts
-- from the document lines as Montants_bons: HT after the line discount, VAT on that HT.

-- Totals of each document (one row per Mouvements row, 0 when it has no lines), at sale and at
-- purchase prices: HT after the line discount, the line discounts, VAT, and the net =
-- HT + VAT - discount of the document + stamp duty (as Ventes_bons.total_vente and
-- Achats_bons.total_achat).
CREATE VIEW Mouvement_toatl_bus AS
SELECT Mouvements.mvt_idf,
       ROUND(IFNULL(l.HT_achat, 0), 2) AS Tot_achat,
       ROUND(IFNULL(l.HT_vente, 0), 2) AS tot_vente,
       ROUND(IFNULL(l.remise_achat, 0), 2) AS total_remise_achat,
       ROUND(IFNULL(l.remise_vente, 0), 2) AS total_remise_vente,
       ROUND(IFNULL(l.HT_achat + l.TVA_achat, 0) - IFNULL(Mouvements.montant_remise, 0) + IFNULL(Mouvements.montant_timbre, 0), 2) AS net_achat,
       ROUND(IFNULL(l.HT_vente + l.TVA_vente, 0) - IFNULL(Mouvements.montant_remise, 0) + IFNULL(Mouvements.montant_timbre, 0), 2) AS net_vente,
       ROUND(IFNULL(l.TVA_vente, 0), 2) AS total_tva_vente,
       ROUND(IFNULL(l.TVA_achat, 0), 2) AS total_tva_achat,
       IFNULL(Mouvements.montant_remise, 0) AS montant_remise,
       IFNULL(Mouvements.montant_timbre, 0) AS mt_timbre
FROM Mouvements LEFT JOIN
     (SELECT mvt_idf,
             SUM(nbr_carton * prix_vente * (1 - taux_remise / 100.0)) AS HT_vente,
             SUM(nbr_carton * prix_vente * taux_remise / 100.0) AS remise_vente,
             SUM(nbr_carton * prix_vente * (1 - taux_remise / 100.0) * taux_tva / 100.0) AS TVA_vente,
             SUM(nbr_carton * prix_achat * (1 - taux_remise / 100.0)) AS HT_achat,
             SUM(nbr_carton * prix_achat * taux_remise / 100.0) AS remise_achat,
             SUM(nbr_carton * prix_achat * (1 - taux_remise / 100.0) * taux_tva / 100.0) AS TVA_achat
      FROM Mouvements_Detail GROUP BY mvt_idf) AS l ON l.mvt_idf = Mouvements.mvt_idf;

-- Stock of every product for the current exercice (Etat_stock_produits) with its store.
-- Products have no bar code column: code_barre stays empty.
CREATE VIEW Etat_stock_Tous_les_produits AS
SELECT Etat_stock_produits.idf_prod, Etat_stock_produits.ref_prod, Etat_stock_produits.libelle_prod, Etat_stock_produits.idf_fam,
       Etat_stock_produits.mag_idf, Etat_stock_produits.UM, Etat_stock_produits.Quantite_en_stock, Etat_stock_produits.pu_ht_detail,
       Etat_stock_produits.pu_ht_gros, Etat_stock_produits.pu_achat, magasins.designation AS magasin, '' AS code_barre
FROM Etat_stock_produits LEFT JOIN magasins ON Etat_stock_produits.mag_idf = magasins.mag_idf;

-- Products that can be picked on sales documents: not blocked (produit.blocage), and not kept in a
-- store of nature 2 (Matières premières); cout_revient is the purchase price; code_barre is empty.
CREATE VIEW Etat_Stock_PF AS
SELECT Etat_stock_produits.idf_prod, Etat_stock_produits.ref_prod, Etat_stock_produits.libelle_prod, Etat_stock_produits.UM,
       Etat_stock_produits.Quantite_en_stock, produit.pu_achat, produit.pu_ht_gros, produit.pu_ht_detail, produit.taux_tva,
       produit.pu_achat AS cout_revient, produit.idf_fam, produit.mag_idf, '' AS code_barre
FROM (Etat_stock_produits INNER JOIN produit ON Etat_stock_produits.idf_prod = produit.idf_prod)
     LEFT JOIN magasins ON produit.mag_idf = magasins.mag_idf
WHERE (produit.blocage = 0 OR produit.blocage IS NULL) AND (magasins.nat_prod_idf IS NULL OR magasins.nat_prod_idf <> 2);

-- Raw materials and supplies ("Matières et fournitures"): products not blocked kept in a store of
-- nature 2.
CREATE VIEW Etat_Stock_MF AS
SELECT Etat_stock_produits.idf_prod, Etat_stock_produits.ref_prod, Etat_stock_produits.libelle_prod, Etat_stock_produits.UM,
       Etat_stock_produits.Quantite_en_stock, produit.pu_achat
FROM (Etat_stock_produits INNER JOIN produit ON Etat_stock_produits.idf_prod = produit.idf_prod)
     INNER JOIN magasins ON produit.mag_idf = magasins.mag_idf
WHERE (produit.blocage = 0 OR produit.blocage IS NULL) AND magasins.nat_prod_idf = 2;

-- Stock card: the stock lines of a product, entries (E, sens 1) and exits (S, sens -1); prix is
-- the purchase price on purchase-side documents (BR, AF, BP, BS, ID), the sale price otherwise;
-- Tiers the client or supplier. Stock (the running balance) is worked out by the form.
CREATE VIEW Fiche_Stock AS
SELECT Lignes_stock.mvt_idf, Mouvements.num_Bon, Lignes_stock.date_bon, Lignes_stock.code_doc, code_doc.libelle_doc,
       Mouvements.idf_client, Mouvements.idf_four, Lignes_stock.idf_prod, 0 AS Stock, produit.libelle_prod,
       IFNULL(Lignes_stock.qte, 0) AS Qtite, CASE WHEN Lignes_stock.sens = 1 THEN 'E' ELSE 'S' END AS E_S, Lignes_stock.sens,
       IFNULL(client.nom_client, fournisseur.nom_four) AS Tiers,
       CASE WHEN Lignes_stock.code_doc IN ('BR', 'AF', 'BP', 'BS', 'ID') THEN Lignes_stock.prix_achat ELSE Lignes_stock.prix_vente END AS prix,
       Lignes_stock.ex
FROM ((((Lignes_stock INNER JOIN Mouvements ON Lignes_stock.mvt_idf = Mouvements.mvt_idf)
     LEFT JOIN code_doc ON Lignes_stock.code_doc = code_doc.code_doc)
     LEFT JOIN produit ON Lignes_stock.idf_prod = produit.idf_prod)
     LEFT JOIN client ON Mouvements.idf_client = client.idf_client)
     LEFT JOIN fournisseur ON Mouvements.idf_four = fournisseur.idf_four;

-- Entries, exits and what is left of each product in each exercice (0 when none).
CREATE VIEW Tot_Entree_Prod AS
SELECT produit.idf_prod, Exercice.ex,
       IFNULL((SELECT SUM(qte) FROM Lignes_stock WHERE Lignes_stock.idf_prod = produit.idf_prod
               AND Lignes_stock.ex = Exercice.ex AND Lignes_stock.sens = 1), 0) AS Total_entree_par_prod
FROM produit, Exercice;

CREATE VIEW Tot_Sortie_Prod AS
SELECT produit.idf_prod, Exercice.ex,
       IFNULL((SELECT SUM(qte) FROM Lignes_stock WHERE Lignes_stock.idf_prod = produit.idf_prod
               AND Lignes_stock.ex = Exercice.ex AND Lignes_stock.sens = -1), 0) AS Total_sortie_par_prod
FROM produit, Exercice;

CREATE VIEW Qtite_restante_par_prod AS
SELECT produit.idf_prod, Exercice.ex,
       IFNULL((SELECT SUM(sens * qte) FROM Lignes_stock WHERE Lignes_stock.idf_prod = produit.idf_prod
               AND Lignes_stock.ex = Exercice.ex), 0) AS Qtite_restant_prod
FROM produit, Exercice;
