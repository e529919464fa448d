-- Saved queries of the company database that the Statistiques_DataSet adapters select from: the
-- lines of the sales documents (BL, FC, BC comptoir, VD vente détail, as ete_credit_client) and of
-- the receipts (BR), with the line amount HT after the line discount. The statistics sum these
-- lines; the document discount and stamp duty are not spread over the lines.

CREATE VIEW Lignes_ventes AS
SELECT Mouvements.mvt_idf, Mouvements.code_doc, Mouvements.ex, Mouvements.date_bon, Mouvements.idf_client,
       Mouvements_Detail.idf_prod, Mouvements_Detail.nbr_carton AS qte,
       Mouvements_Detail.nbr_carton * Mouvements_Detail.prix_vente * (1 - Mouvements_Detail.taux_remise / 100.0) AS montant_ht
FROM Mouvements_Detail INNER JOIN Mouvements ON Mouvements_Detail.mvt_idf = Mouvements.mvt_idf
WHERE Mouvements.code_doc = 'BL' AND IFNULL(Mouvements.Num_Fact_Achat, '') = '' OR Mouvements.code_doc IN ('FC', 'BC', 'VD');

CREATE VIEW Lignes_achats AS
SELECT Mouvements.mvt_idf, Mouvements.code_doc, Mouvements.ex, Mouvements.date_bon, Mouvements.idf_four,
       Mouvements_Detail.idf_prod, Mouvements_Detail.nbr_carton AS qte,
       Mouvements_Detail.nbr_carton * Mouvements_Detail.prix_achat * (1 - Mouvements_Detail.taux_remise / 100.0) AS montant_ht
FROM Mouvements_Detail INNER JOIN Mouvements ON Mouvements_Detail.mvt_idf = Mouvements.mvt_idf
WHERE Mouvements.code_doc = 'BR';
