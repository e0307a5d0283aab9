-- The database gestion_stock: the tables and columns that the program reads and writes.
-- Plain SQL that SQL Server and SQLite both run.

CREATE TABLE personnel (
    ppr int NOT NULL PRIMARY KEY,
    nom_personnel varchar(50) NOT NULL,
    prenom_personnel varchar(50) NOT NULL,
    telephone int NOT NULL,
    num_bureau int NOT NULL,
    num_post int NOT NULL,
    email varchar(50) NOT NULL,
    num_service int NOT NULL
);

CREATE TABLE matérial (
    num_serie int NOT NULL PRIMARY KEY,
    num_inventaire int NOT NULL,
    marque varchar(50) NOT NULL,
    type_material varchar(50) NOT NULL,
    catégorie varchar(50) NOT NULL,
    num_depot int NULL,
    modele varchar(50) NULL
);

CREATE TABLE bande_commande (
    num_bande int NOT NULL PRIMARY KEY,
    qte_commande int NOT NULL,
    ppr_commande int NOT NULL,
    num_dépot int NULL,
    matériel_commandé varchar(50) NOT NULL,
    num_serie int NOT NULL,
    num_inventaire_matérial int NULL,
    date_bon date NOT NULL
);

CREATE TABLE dépot (
    num_dépot int NOT NULL PRIMARY KEY,
    qte_entrée int NOT NULL,
    qte_sortie int NOT NULL
);

CREATE TABLE commande (
    num_commande int NOT NULL PRIMARY KEY,
    type_commande varchar(50) NOT NULL,
    qte_commande int NOT NULL,
    date_commande date NOT NULL
);

CREATE TABLE utilisateur (
    nom_utilisateur varchar(50) NOT NULL PRIMARY KEY,
    Type_compte varchar(50) NOT NULL
);

CREATE TABLE livraison (
    num_livraison int NOT NULL PRIMARY KEY,
    qte_livraison int NOT NULL
);
