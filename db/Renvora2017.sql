-- The company database (an Access .mdb under Jet; here an SQLite file): one table per real table
-- of Renvora2017DataSet, plus Transfer_Fond and Mouvements_de_caisse (Tresorerie_DataSet), code_doc
-- (DataSet_Divers), and
-- the rows the program needs to start. Mouvements_Total and Mouvements_Tous are DataTables over
-- the Mouvements table, not tables of their own.
-- Run on a fresh file: sqlite3 <file>.mdb < db/Renvora2017.sql
-- Dates are 'yyyy-MM-dd HH:mm:ss' text, Yes/No values 0/1.

CREATE TABLE client (
    idf_client INTEGER PRIMARY KEY AUTOINCREMENT,
    code_client VARCHAR(20),
    nom_client VARCHAR(100),
    adresse_client VARCHAR(255),
    tel_client VARCHAR(50),
    fax_client VARCHAR(50),
    email_client VARCHAR(100),
    contact_client VARCHAR(50),
    activite_client VARCHAR(50),
    banque_client VARCHAR(50),
    compte_client VARCHAR(50),
    registre_client VARCHAR(50),
    mf_client VARCHAR(50),
    ai_client VARCHAR(50),
    Idf_cat INTEGER,
    exoneration_tva BIT DEFAULT 0,
    wil_idf INTEGER,
    code_zone INTEGER,
    code_mf INTEGER,
    credit_max DECIMAL,
    idf_four INTEGER,
    Nis VARCHAR(50),
    echeance_pmt DATETIME,
    Dernier_decompte DATETIME
);

CREATE TABLE fournisseur (
    idf_four INTEGER PRIMARY KEY AUTOINCREMENT,
    code_Four VARCHAR(20),
    nom_four VARCHAR(100),
    adresse_four VARCHAR(255),
    tel_four VARCHAR(50),
    fax_four VARCHAR(50),
    email_four VARCHAR(100),
    contact_four VARCHAR(50),
    activite_four VARCHAR(50),
    banque_four VARCHAR(50),
    compte_four VARCHAR(50),
    registre_four VARCHAR(50),
    mf_four VARCHAR(50),
    ai_four VARCHAR(50),
    idf_pay INTEGER,
    Nis VARCHAR(50)
);

CREATE TABLE nature_produit (
    nat_prod_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    designation VARCHAR(100)
);

CREATE TABLE magasins (
    mag_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    designation VARCHAR(100),
    nat_prod_idf INTEGER
);

CREATE TABLE mode_pmt (
    idf_mp INTEGER PRIMARY KEY AUTOINCREMENT,
    libelle_mp VARCHAR(50),
    caisse BIT DEFAULT 0,
    banque BIT DEFAULT 0,
    aterme BIT DEFAULT 0
);

CREATE TABLE nature_charges (
    code_doc VARCHAR(10),
    libelle_doc VARCHAR(100),
    PRIMARY KEY (code_doc)
);

-- Document codes (Mouvements.code_doc) with their French labels; DataSet_Divers' code_doc adapter.
CREATE TABLE code_doc (
    code_doc VARCHAR(2),
    libelle_doc VARCHAR(100),
    PRIMARY KEY (code_doc)
);

CREATE TABLE famille_produit (
    idf_fam INTEGER PRIMARY KEY AUTOINCREMENT,
    Lib_fam VARCHAR(100)
);

CREATE TABLE categorie_client (
    Idf_cat INTEGER PRIMARY KEY AUTOINCREMENT,
    Code_cat VARCHAR(10),
    Lib_cat VARCHAR(50)
);

CREATE TABLE Mode_facturation (
    code_mf INTEGER PRIMARY KEY AUTOINCREMENT,
    lib_mf VARCHAR(50)
);

CREATE TABLE caisses_entreprise (
    caisse_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    libelle VARCHAR(100),
    montant DECIMAL
);

CREATE TABLE charges (
    idf_depense INTEGER PRIMARY KEY AUTOINCREMENT,
    code_doc VARCHAR(10),
    ex VARCHAR(2),
    date_dep DATETIME,
    idf_mp INTEGER,
    mt_dep DECIMAL,
    compte_idf INTEGER,
    n_cheque VARCHAR(30),
    caisse_idf INTEGER,
    observation VARCHAR(255),
    benificiere VARCHAR(100)
);

CREATE TABLE unite_mesure (
    idf_um INTEGER PRIMARY KEY AUTOINCREMENT,
    Lib_um VARCHAR(20)
);

CREATE TABLE preferences (
    ex VARCHAR(2),
    chiffres_decimaux TINYINT,
    calc_prix_vent_fixe BIT DEFAULT 0,
    calc_prix_vent_var_acht BIT DEFAULT 0,
    calc_prix_vent_var_pondr BIT DEFAULT 0,
    calc_prix_vent_manuel BIT DEFAULT 0,
    date_jour DATETIME,
    chemin_sauvegarde VARCHAR(255),
    font_ecran VARCHAR(255),
    Activ_version BIT DEFAULT 0,
    format_trois BIT DEFAULT 0,
    format_deux BIT DEFAULT 0,
    format_un BIT DEFAULT 0,
    format_zero BIT DEFAULT 0,
    Heure_sauve DATETIME,
    identif_chauff BIT DEFAULT 0,
    tva_min INTEGER,
    tva_max INTEGER,
    pv_pachat BIT DEFAULT 0,
    pv_pmp BIT DEFAULT 0,
    pv_manuel BIT DEFAULT 0,
    code_prod_auto BIT DEFAULT 0,
    code_prod_man BIT DEFAULT 0,
    code_four_Auto BIT DEFAULT 0,
    code_four_man BIT DEFAULT 0,
    code_cli_auto BIT DEFAULT 0,
    code_cli_man BIT DEFAULT 0,
    PRIMARY KEY (ex)
);

CREATE TABLE reglement_cl (
    idf_reg_cl INTEGER PRIMARY KEY AUTOINCREMENT,
    ex VARCHAR(2),
    date_reg DATETIME,
    idf_client INTEGER,
    code_doc VARCHAR(10),
    idf_mp INTEGER,
    caisse_idf INTEGER,
    n_piece VARCHAR(30),
    montant DECIMAL,
    mt_timbre DECIMAL,
    mvt_idf INTEGER
);

CREATE TABLE reglement_fr (
    idf_reg_fr INTEGER PRIMARY KEY AUTOINCREMENT,
    ex VARCHAR(2),
    date_reg DATETIME,
    idf_four INTEGER,
    code_doc VARCHAR(10),
    idf_mp INTEGER,
    n_piece VARCHAR(30),
    montant DECIMAL,
    mt_timbre DECIMAL,
    caisse_idf INTEGER,
    mvt_idf INTEGER
);

CREATE TABLE Exercice (
    ex_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    ex VARCHAR(2),
    cloture BIT DEFAULT 0
);

CREATE TABLE Mouvements (
    mvt_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    num_Bon VARCHAR(20),
    date_bon DATETIME,
    code_doc VARCHAR(10),
    ex VARCHAR(2),
    idf_client INTEGER,
    idf_four INTEGER,
    idf_depo INTEGER,
    idf_imp INTEGER,
    idf_mp INTEGER,
    N_cheque VARCHAR(30),
    Num_Fact_Achat VARCHAR(20),
    Date_Fact_Achat DATETIME,
    Num_Bon_cmd VARCHAR(20),
    Date_Bon_cmd DATETIME,
    date_liv_cmd DATETIME,
    idf_user INTEGER,
    Date_modification DATETIME,
    idf_vehicule INTEGER,
    idf_livreur INTEGER,
    Observation VARCHAR(255),
    montant_remise DECIMAL,
    Total_Bon DECIMAL,
    valider BIT DEFAULT 0,
    regler BIT DEFAULT 0,
    supprimer BIT DEFAULT 0,
    montant_timbre DECIMAL,
    Total_HT DECIMAL,
    Total_TVA DECIMAL,
    livrer BIT DEFAULT 0
);

CREATE TABLE Imputation (
    idf_imp INTEGER PRIMARY KEY AUTOINCREMENT,
    Lib_imp VARCHAR(100)
);

CREATE TABLE Recette_detail_MP (
    detail_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    recette_idf INTEGER,
    idf_prod INTEGER,
    UM VARCHAR(20),
    qte_mp DOUBLE,
    qte_casse DOUBLE,
    qte_net DOUBLE
);

CREATE TABLE recette_produit (
    Recette_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    idf_prod INTEGER,
    lib_prod VARCHAR(150),
    recette_date DATETIME,
    recette_ref VARCHAR(50),
    recette_modele VARCHAR(50),
    recette_couleur VARCHAR(50),
    Photo VARCHAR(255)
);

CREATE TABLE wilaya (
    wil_idf INTEGER PRIMARY KEY AUTOINCREMENT,
    code_wil VARCHAR(5),
    lib_wil VARCHAR(50)
);

CREATE TABLE Zone (
    code_zone INTEGER PRIMARY KEY AUTOINCREMENT,
    libelle VARCHAR(100)
);

CREATE TABLE produit (
    idf_prod INTEGER PRIMARY KEY AUTOINCREMENT,
    ref_prod VARCHAR(30),
    libelle_prod VARCHAR(150),
    idf_fam INTEGER,
    mag_idf INTEGER,
    idf_um INTEGER,
    colisage DOUBLE,
    taux_tva REAL,
    pu_achat DECIMAL,
    pu_ht_gros DECIMAL,
    marge_g REAL,
    pu_ht_detail DECIMAL,
    marge_d REAL,
    pu_ht_dmgros DECIMAL,
    marge_dmgros REAL,
    pu_ht_rvd DECIMAL,
    marge_rvd REAL,
    stock_min REAL,
    stock_max REAL,
    ref_piece_four VARCHAR(30),
    blocage BIT DEFAULT 0,
    perissable BIT DEFAULT 0
);

CREATE TABLE utilisateur (
    idf_user INTEGER PRIMARY KEY AUTOINCREMENT,
    nom_user VARCHAR(25),
    mp VARCHAR(10),
    gerant BIT DEFAULT 0,
    bt1 BIT DEFAULT 0,
    bt2 BIT DEFAULT 0,
    bt3 BIT DEFAULT 0,
    bt4 BIT DEFAULT 0,
    bt5 BIT DEFAULT 0,
    bt6 BIT DEFAULT 0,
    bt8 BIT DEFAULT 0,
    bt9 BIT DEFAULT 0,
    bt10 BIT DEFAULT 0,
    bt11 BIT DEFAULT 0,
    bt12 BIT DEFAULT 0,
    tab_bord BIT DEFAULT 0,
    f1 BIT DEFAULT 0,
    f2 BIT DEFAULT 0,
    f3 BIT DEFAULT 0,
    f4 BIT DEFAULT 0,
    bt7 BIT DEFAULT 0,
    f5 BIT DEFAULT 0,
    f6 BIT DEFAULT 0,
    A1 BIT DEFAULT 0,
    A2 BIT DEFAULT 0,
    A3 BIT DEFAULT 0,
    A4 BIT DEFAULT 0,
    A5 BIT DEFAULT 0,
    A6 BIT DEFAULT 0,
    v1 BIT DEFAULT 0,
    v2 BIT DEFAULT 0,
    v3 BIT DEFAULT 0,
    v4 BIT DEFAULT 0,
    v5 BIT DEFAULT 0,
    v6 BIT DEFAULT 0,
    v7 BIT DEFAULT 0,
    v8 BIT DEFAULT 0,
    v9 BIT DEFAULT 0,
    v10 BIT DEFAULT 0,
    v11 BIT DEFAULT 0,
    v12 BIT DEFAULT 0,
    E1 BIT DEFAULT 0,
    E2 BIT DEFAULT 0,
    E3 BIT DEFAULT 0,
    E4 BIT DEFAULT 0,
    E5 BIT DEFAULT 0,
    E6 BIT DEFAULT 0,
    T1 BIT DEFAULT 0,
    T2 BIT DEFAULT 0,
    T3 BIT DEFAULT 0,
    T4 BIT DEFAULT 0,
    T5 BIT DEFAULT 0,
    T6 BIT DEFAULT 0,
    T7 BIT DEFAULT 0,
    T8 BIT DEFAULT 0,
    ST1 BIT DEFAULT 0,
    ST2 BIT DEFAULT 0,
    ST3 BIT DEFAULT 0,
    ST4 BIT DEFAULT 0,
    ST5 BIT DEFAULT 0,
    ST6 BIT DEFAULT 0,
    ST7 BIT DEFAULT 0,
    D1 BIT DEFAULT 0,
    D2 BIT DEFAULT 0,
    D3 BIT DEFAULT 0,
    D4 BIT DEFAULT 0,
    D5 BIT DEFAULT 0,
    D6 BIT DEFAULT 0,
    D7 BIT DEFAULT 0,
    D8 BIT DEFAULT 0,
    D9 BIT DEFAULT 0,
    D10 BIT DEFAULT 0,
    D11 BIT DEFAULT 0,
    D12 BIT DEFAULT 0,
    D13 BIT DEFAULT 0,
    v13 BIT DEFAULT 0,
    modifier_Bon BIT DEFAULT 0,
    supprimer_bon BIT DEFAULT 0,
    A7 BIT DEFAULT 0,
    afficher_tous_bons BIT DEFAULT 0,
    bt13 BIT DEFAULT 0,
    v14 BIT DEFAULT 0,
    f7 BIT DEFAULT 0,
    ST10 BIT DEFAULT 0,
    ST9 BIT DEFAULT 0,
    ST8 BIT DEFAULT 0,
    ST11 BIT DEFAULT 0,
    E7 BIT DEFAULT 0,
    T9 BIT DEFAULT 0,
    ST12 BIT DEFAULT 0,
    A8 BIT DEFAULT 0,
    ST13 BIT DEFAULT 0,
    B_transfert BIT DEFAULT 0,
    B_avarie BIT DEFAULT 0,
    Etat_timbre_Timbre BIT DEFAULT 0
);

CREATE TABLE credit_init_client (
    idf_client INTEGER,
    ex VARCHAR(2),
    montant DECIMAL,
    PRIMARY KEY (idf_client, ex)
);

CREATE TABLE credit_init_four (
    idf_four INTEGER,
    ex VARCHAR(2),
    montant DECIMAL,
    PRIMARY KEY (idf_four, ex)
);

CREATE TABLE Mouvements_Detail (
    nl INTEGER PRIMARY KEY AUTOINCREMENT,
    mvt_idf INTEGER,
    code_doc VARCHAR(10),
    ex VARCHAR(2),
    nbr_carton DOUBLE,
    nbr_unite INTEGER,
    idf_prod INTEGER,
    colisage DOUBLE,
    libelle_prod VARCHAR(150),
    taux_remise INTEGER,
    taux_tva INTEGER,
    prix_achat DECIMAL,
    prix_vente DECIMAL,
    montant DECIMAL,
    sous_total DOUBLE,
    montant_ht DOUBLE,
    ch_libre VARCHAR(255),
    PMP DECIMAL
);

CREATE TABLE chauffeur (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    mvt_idf INTEGER,
    nom_chauffeur VARCHAR(100),
    livraison_p_route VARCHAR(100),
    type_camion VARCHAR(50),
    matricule VARCHAR(30),
    date_sortie DATETIME
);

CREATE TABLE Pied_BL (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    mvt_idf INTEGER,
    ancien_solde DECIMAL,
    total_vente DECIMAL,
    vers_jour DECIMAL,
    nouveau_solde DECIMAL
);

CREATE TABLE Entreprise (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    NOM VARCHAR(250),
    Capital_social VARCHAR(60),
    SPECIALITE VARCHAR(200),
    ADRESSE VARCHAR(200),
    Ville VARCHAR(100),
    TEL VARCHAR(60),
    FAX VARCHAR(60),
    Email VARCHAR(100),
    mob1 VARCHAR(60),
    mob2 VARCHAR(60),
    site_web VARCHAR(255),
    RC VARCHAR(50),
    MAT_FISC VARCHAR(50),
    ART_IMP VARCHAR(50),
    nis VARCHAR(50),
    ccp_banque VARCHAR(50),
    logo BLOB,
    banque VARCHAR(100),
    compte VARCHAR(100)
);

CREATE TABLE Transfer_Fond (
    id_trans INTEGER PRIMARY KEY AUTOINCREMENT,
    ex VARCHAR(2),
    date_trans DATETIME,
    caisse_source_id INTEGER,
    caisse_destin_id INTEGER,
    montant DECIMAL,
    observation VARCHAR(255)
);

CREATE TABLE Mouvements_de_caisse (
    idf_caisse INTEGER PRIMARY KEY AUTOINCREMENT,
    ex VARCHAR(2),
    date_caisse DATETIME,
    compte_idf INTEGER,
    depot BIT DEFAULT 0,
    retrait BIT DEFAULT 0,
    montant_caisse DECIMAL,
    observation VARCHAR(255)
);

-- Preferences (one row). Activ_version stays 0: the trial check stays in force.
INSERT INTO preferences (ex, chiffres_decimaux, calc_prix_vent_fixe, calc_prix_vent_var_acht, calc_prix_vent_var_pondr,
    calc_prix_vent_manuel, date_jour, chemin_sauvegarde, font_ecran, Activ_version, format_trois, format_deux, format_un,
    format_zero, identif_chauff, tva_min, tva_max, pv_pachat, pv_pmp, pv_manuel, code_prod_auto, code_prod_man,
    code_four_Auto, code_four_man, code_cli_auto, code_cli_man)
VALUES ('26', 2, 1, 0, 0, 0, '2026-01-01 00:00:00', '', '', 0, 0, 0, 0, 0, 0, 9, 19, 1, 0, 0, 1, 0, 1, 0, 1, 0);

-- Current year: ex is the last two digits of the year.
INSERT INTO Exercice (ex_idf, ex, cloture) VALUES (1, '26', 0);

-- User Admin (password 1990), manager with every right.
INSERT INTO utilisateur (nom_user, mp, gerant, bt1, bt2, bt3, bt4, bt5, bt6, bt8, bt9, bt10, bt11, bt12, tab_bord, f1, f2, f3, f4, bt7, f5, f6, A1, A2, A3, A4, A5, A6, v1, v2, v3, v4, v5, v6, v7, v8, v9, v10, v11, v12, E1, E2, E3, E4, E5, E6, T1, T2, T3, T4, T5, T6, T7, T8, ST1, ST2, ST3, ST4, ST5, ST6, ST7, D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, D11, D12, D13, v13, modifier_Bon, supprimer_bon, A7, afficher_tous_bons, bt13, v14, f7, ST10, ST9, ST8, ST11, E7, T9, ST12, A8, ST13, B_transfert, B_avarie, Etat_timbre_Timbre)
VALUES ('Admin', '1990', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);

-- Company identity (fictitious).
INSERT INTO Entreprise (id, NOM, Capital_social, SPECIALITE, ADRESSE, Ville, TEL, FAX, Email, mob1, mob2, site_web, RC,
    MAT_FISC, ART_IMP, nis, ccp_banque, banque, compte)
VALUES (1, 'SARL Renvora Distribution', '1 000 000,00 DA', 'Distribution de produits alimentaires', '12, rue des Oliviers',
    'Alger', '023 00 00 00', '023 00 00 01', 'contact@renvora.example', '0550 00 00 00', '', 'www.renvora.example',
    '16/00-0000000 B 26', '000016000000000', '16000000000', '000016000000000', '0000000000 clé 00', 'Banque Exemple',
    '000 00000 0000000000 00');

-- Payment methods: 1 cash (stamp duty applies), 2 cheque (a piece number is required), 3 on credit
-- (the default of sales documents).
INSERT INTO mode_pmt (idf_mp, libelle_mp, caisse, banque, aterme) VALUES (1, 'Espèces', 1, 0, 0);
INSERT INTO mode_pmt (idf_mp, libelle_mp, caisse, banque, aterme) VALUES (2, 'Chèque', 0, 1, 0);
INSERT INTO mode_pmt (idf_mp, libelle_mp, caisse, banque, aterme) VALUES (3, 'A terme', 0, 0, 1);

-- Cash register 1 is the default of payments.
INSERT INTO caisses_entreprise (caisse_idf, libelle, montant) VALUES (1, 'Caisse principale', 0);

INSERT INTO nature_produit (nat_prod_idf, designation) VALUES (1, 'Produits finis');
INSERT INTO nature_produit (nat_prod_idf, designation) VALUES (2, 'Matières premières');
INSERT INTO magasins (mag_idf, designation, nat_prod_idf) VALUES (1, 'Magasin principal', 1);
INSERT INTO magasins (mag_idf, designation, nat_prod_idf) VALUES (2, 'Dépôt matières premières', 2);
INSERT INTO famille_produit (idf_fam, Lib_fam) VALUES (1, 'Divers');
INSERT INTO unite_mesure (idf_um, Lib_um) VALUES (1, 'Unité');

-- Document codes: one row per pdoc value of the document forms, labelled as the forms' titles.
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('DA', 'Demande d''achat');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('CF', 'Bon de commande fournisseur');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('BR', 'Bon de réception');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('AF', 'Bon de retour fournisseur');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('CC', 'Bon de commande client');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('BL', 'Bon de livraison');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('FC', 'Facture de vente');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('FA', 'Facture d''avoir');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('AC', 'Bon de retour client');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('FP', 'Facture proforma');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('FR', 'Facture provisoire');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('BC', 'Vente au comptoir');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('VD', 'Vente détail');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('BP', 'Bon d''entrée en stock');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('BS', 'Bon de sortie');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('BT', 'Bon de transfert');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('CB', 'Bon d''avarie');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('ID', 'Inventaire initial');
INSERT INTO code_doc (code_doc, libelle_doc) VALUES ('RS', 'Bon de régularisation de stock');
