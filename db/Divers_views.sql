-- Saved queries of the company database that the DataSet_Divers adapters select from.
-- Stock of each product for the current exercice (preferences.ex): entries BR, AC, BP, ID;
-- exits BL, FC, BC, VD, AF, BS, CB; quantities in nbr_carton.
CREATE VIEW Etat_stock_produits AS
SELECT produit.idf_prod, produit.ref_prod, produit.libelle_prod, produit.idf_fam, produit.mag_idf, unite_mesure.Lib_um AS UM,
       IFNULL((SELECT SUM(CASE WHEN Mouvements.code_doc IN ('BR', 'AC', 'BP', 'ID') THEN Mouvements_Detail.nbr_carton
                               WHEN Mouvements.code_doc IN ('BL', 'FC', 'BC', 'VD', 'AF', 'BS', 'CB') THEN -Mouvements_Detail.nbr_carton
                               ELSE 0 END)
               FROM Mouvements_Detail INNER JOIN Mouvements ON Mouvements_Detail.mvt_idf = Mouvements.mvt_idf
               WHERE Mouvements_Detail.idf_prod = produit.idf_prod AND Mouvements.ex = (SELECT ex FROM preferences)), 0) AS Quantite_en_stock,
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
