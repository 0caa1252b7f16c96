-- Base pointage : tables, procédure stockée et lignes de départ (parametres, libelle).
-- Pas de données produits : elles arrivent par les fichiers FA/DM/PV/TF importés par majdata.

CREATE TABLE caisses (
    compteur int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    date_ouverture datetime NULL,
    date_fermeture datetime NULL,
    ouvert smallint NULL
)
GO

CREATE TABLE journal (
    compteur int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    datemessage datetime NULL,
    libelle nvarchar(255) NULL,
    fonction nvarchar(255) NULL,
    message nvarchar(500) NULL,
    ftpaction nvarchar(255) NULL,
    libre nvarchar(500) NULL,
    fichierfrom nvarchar(500) NULL,
    fichierto nvarchar(500) NULL,
    arret bit NOT NULL DEFAULT 0,
    niveau int NULL
)
GO

CREATE TABLE libelle (
    id int NOT NULL,
    langue nvarchar(10) NOT NULL,
    libelle nvarchar(255) NULL,
    PRIMARY KEY (id, langue)
)
GO

CREATE TABLE parametres (
    champ nvarchar(50) NOT NULL PRIMARY KEY,
    valeur nvarchar(255) NULL
)
GO

CREATE TABLE produits (
    [index] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    reference nvarchar(12) NULL,
    description nvarchar(100) NULL,
    cab nvarchar(13) NOT NULL UNIQUE,
    taille nvarchar(10) NULL,
    couleur nvarchar(10) NULL,
    date_creation datetime NULL DEFAULT (getdate()),
    date_modification datetime NULL
)
GO

CREATE TABLE dimension (
    numero int NOT NULL,
    code nvarchar(10) NOT NULL,
    libelle nvarchar(50) NULL,
    date_creation datetime NULL DEFAULT (getdate()),
    date_modification datetime NULL,
    PRIMARY KEY (numero, code)
)
GO

CREATE TABLE ventes (
    [index] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    codebarre nvarchar(13) NULL,
    datevente datetime NULL DEFAULT (getdate()),
    quantite int NULL,
    export tinyint NULL DEFAULT 0,
    caisse int NULL,
    PV_TTC money NULL
)
GO

CREATE TABLE prix_vente (
    code_tarif varchar(50) NOT NULL,
    code_evenement_promo varchar(50) NOT NULL,
    reference_produit varchar(50) NOT NULL,
    code_sku varchar(50) NOT NULL,
    cab varchar(50) NOT NULL,
    code_magasin varchar(50) NOT NULL,
    prix_vente varchar(50) NOT NULL,
    datecreation datetime NULL DEFAULT (getdate()),
    datemodification datetime NULL,
    PRIMARY KEY (code_tarif, code_evenement_promo, reference_produit, cab, code_magasin)
)
GO

CREATE TABLE promotions (
    code_tarif varchar(5) NOT NULL,
    code_evenement varchar(5) NOT NULL,
    libelle_evenement varchar(50) NULL,
    type_evenement varchar(50) NULL,
    date_debut_evenement datetime NULL,
    date_fin_evenement datetime NULL,
    PRIMARY KEY (code_tarif, code_evenement)
)
GO

CREATE TABLE promotions_exceptions (
    compteur int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    code_tarif varchar(5) NOT NULL,
    code_evenement varchar(5) NOT NULL,
    stock varchar(5) NOT NULL,
    date_debut_evenement datetime NULL,
    date_fin_evenement datetime NULL
)
GO

CREATE TABLE retour_inventaire_entete (
    id nvarchar(50) NOT NULL,
    envoye int NULL DEFAULT 0,
    nature nvarchar(50) NOT NULL,
    date_creation datetime NOT NULL DEFAULT (getdate()),
    date_envoye datetime NULL,
    zone int NULL,
    PRIMARY KEY (id, nature)
)
GO

CREATE TABLE retour_inventaire_ligne (
    compteur int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    id nvarchar(50) NOT NULL,
    ligne int NOT NULL,
    codebarre nvarchar(13) NULL,
    quantite int NULL,
    zone int NULL
)
GO

CREATE TABLE [print] (
    compteur int NOT NULL DEFAULT 0,
    id nchar(50) NOT NULL,
    ligne int NOT NULL,
    codebarre nchar(13) NULL,
    quantite int NULL,
    zone int NULL,
    PRIMARY KEY (id, ligne)
)
GO

CREATE PROCEDURE dbo.GetDataExisteRetour
    @envoye int,
    @nature nchar(10)
AS
SELECT id, envoye, nature, date_creation, date_envoye, zone FROM retour_inventaire_entete WHERE (envoye = @envoye) AND (nature = @nature)
GO

-- Paramètres de l'application (lus sans distinction de casse sur le nom)
INSERT INTO parametres (champ, valeur) VALUES (N'langue', N'FR')
INSERT INTO parametres (champ, valeur) VALUES (N'MAGASIN', N'001')
INSERT INTO parametres (champ, valeur) VALUES (N'CLIENT', N'GALERIE')
INSERT INTO parametres (champ, valeur) VALUES (N'CAB0', N'V')
INSERT INTO parametres (champ, valeur) VALUES (N'CHANGE_PRIX', N'V')
INSERT INTO parametres (champ, valeur) VALUES (N'FA_FORMAT', N'V1.0')
INSERT INTO parametres (champ, valeur) VALUES (N'STD_TARIF', N'TPVEU')
INSERT INTO parametres (champ, valeur) VALUES (N'STD_EVENEMENT', N'STD')
INSERT INTO parametres (champ, valeur) VALUES (N'OUVERT', N'1')
INSERT INTO parametres (champ, valeur) VALUES (N'nb_zone', N'1')
INSERT INTO parametres (champ, valeur) VALUES (N'INVENTAIRE_DEL_LINE_CONFIRMATION', N'False')
INSERT INTO parametres (champ, valeur) VALUES (N'UNIX', N'/')
INSERT INTO parametres (champ, valeur) VALUES (N'FTP_CONNECT', N'True')
INSERT INTO parametres (champ, valeur) VALUES (N'FTPHost', N'127.0.0.1')
INSERT INTO parametres (champ, valeur) VALUES (N'FTPUser', N'pointage')
INSERT INTO parametres (champ, valeur) VALUES (N'FtpPWD', N'pointage')
INSERT INTO parametres (champ, valeur) VALUES (N'FTPDownload', N'/descente')
INSERT INTO parametres (champ, valeur) VALUES (N'FTPDownloadBack', N'/descente_back')
INSERT INTO parametres (champ, valeur) VALUES (N'FTpUpload', N'/remonte/')
INSERT INTO parametres (champ, valeur) VALUES (N'FTPremoteTestfile', N'/test/test.txt')
INSERT INTO parametres (champ, valeur) VALUES (N'FTPLocalTestfile', N'/tmp/pointage/test.txt')
INSERT INTO parametres (champ, valeur) VALUES (N'FTPCibleLocal', N'/tmp/pointage/import')
INSERT INTO parametres (champ, valeur) VALUES (N'ftpRetourLocal', N'/tmp/pointage/export')
INSERT INTO parametres (champ, valeur) VALUES (N'CHEMIN_IMAGE', N'images')
INSERT INTO parametres (champ, valeur) VALUES (N'extensionfichierMAG', N'.txt')
INSERT INTO parametres (champ, valeur) VALUES (N'extensionfichierINV', N'.inv')
INSERT INTO parametres (champ, valeur) VALUES (N'extensionfichierRET', N'.ret')
INSERT INTO parametres (champ, valeur) VALUES (N'extensionfichierRETDEF', N'.rdf')
INSERT INTO parametres (champ, valeur) VALUES (N'prefixfichierventes', N'VENTES')
INSERT INTO parametres (champ, valeur) VALUES (N'prefixFichierErreur', N'/tmp/pointage/export/journal_')
INSERT INTO parametres (champ, valeur) VALUES (N'extensionFichierErreur', N'.log')
INSERT INTO parametres (champ, valeur) VALUES (N'SMTP', N'127.0.0.1')
INSERT INTO parametres (champ, valeur) VALUES (N'SMTP_USR', N'')
INSERT INTO parametres (champ, valeur) VALUES (N'SMTP_PWD', N'')
INSERT INTO parametres (champ, valeur) VALUES (N'mailfrom', N'caisse@localhost')
INSERT INTO parametres (champ, valeur) VALUES (N'MAIL_TO', N'siege@localhost')
INSERT INTO parametres (champ, valeur) VALUES (N'MAIL_CC', N'magasin@localhost')
INSERT INTO parametres (champ, valeur) VALUES (N'MailToErreur', N'support@localhost')
INSERT INTO parametres (champ, valeur) VALUES (N'mailccErreur', N'magasin@localhost')
INSERT INTO parametres (champ, valeur) VALUES (N'RETOUR_ACTIF', N'Red')
INSERT INTO parametres (champ, valeur) VALUES (N'RETOUR_INACTIF', N'Black')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_WIN', N'AliceBlue')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_WIN', N'Navy')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_TEXT', N'White')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_TEXT', N'Black')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_TEXT_READ', N'WhiteSmoke')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_TEXT_READ', N'Navy')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_BTN', N'LightSteelBlue')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_BTN', N'Navy')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_INTITULE', N'AliceBlue')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_INTITULE', N'Navy')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_GRP', N'AliceBlue')
INSERT INTO parametres (champ, valeur) VALUES (N'BACKGROUND_GRID', N'White')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_ROW_GRID', N'White')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_ROW_GRID', N'Black')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_ALTROW_GRID', N'Lavender')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_ALTROW_GRID', N'Black')
INSERT INTO parametres (champ, valeur) VALUES (N'BACK_HEADER_GRID', N'SteelBlue')
INSERT INTO parametres (champ, valeur) VALUES (N'FORE_HEADER_GRID', N'White')
GO

-- Libellés en français (langue FR) : fenêtres, champs, colonnes, questions, messages,
-- et les codes CodeMessage (3001-3019), ApplicationAction (2001-2009), ftpAction (1000-1015) du journal
INSERT INTO libelle (id, langue, libelle) VALUES (1000, N'FR', N'connexion au serveur FTP')
INSERT INTO libelle (id, langue, libelle) VALUES (1001, N'FR', N'lecture de la liste des fichiers FTP')
INSERT INTO libelle (id, langue, libelle) VALUES (1002, N'FR', N'téléchargement d''un fichier')
INSERT INTO libelle (id, langue, libelle) VALUES (1003, N'FR', N'vérification d''un fichier')
INSERT INTO libelle (id, langue, libelle) VALUES (1004, N'FR', N'lecture d''un enregistrement')
INSERT INTO libelle (id, langue, libelle) VALUES (1005, N'FR', N'recherche dans la base')
INSERT INTO libelle (id, langue, libelle) VALUES (1006, N'FR', N'ajout dans la base')
INSERT INTO libelle (id, langue, libelle) VALUES (1007, N'FR', N'modification dans la base')
INSERT INTO libelle (id, langue, libelle) VALUES (1008, N'FR', N'chargement d''une table')
INSERT INTO libelle (id, langue, libelle) VALUES (1009, N'FR', N'lecture des paramètres')
INSERT INTO libelle (id, langue, libelle) VALUES (1010, N'FR', N'lecture des libellés')
INSERT INTO libelle (id, langue, libelle) VALUES (1011, N'FR', N'mise à jour d''un enregistrement')
INSERT INTO libelle (id, langue, libelle) VALUES (1012, N'FR', N'mise à jour de la base')
INSERT INTO libelle (id, langue, libelle) VALUES (1013, N'FR', N'ouverture d''un fichier')
INSERT INTO libelle (id, langue, libelle) VALUES (1014, N'FR', N'écriture d''un fichier')
INSERT INTO libelle (id, langue, libelle) VALUES (1015, N'FR', N'envoi d''un fichier')
INSERT INTO libelle (id, langue, libelle) VALUES (2001, N'FR', N'démarrage')
INSERT INTO libelle (id, langue, libelle) VALUES (2002, N'FR', N'import des données')
INSERT INTO libelle (id, langue, libelle) VALUES (2003, N'FR', N'test')
INSERT INTO libelle (id, langue, libelle) VALUES (2004, N'FR', N'libellés')
INSERT INTO libelle (id, langue, libelle) VALUES (2005, N'FR', N'paramètres')
INSERT INTO libelle (id, langue, libelle) VALUES (2006, N'FR', N'export des données')
INSERT INTO libelle (id, langue, libelle) VALUES (2007, N'FR', N'caisse en cours')
INSERT INTO libelle (id, langue, libelle) VALUES (2008, N'FR', N'clôture de la caisse')
INSERT INTO libelle (id, langue, libelle) VALUES (2009, N'FR', N'mise à jour de la base')
INSERT INTO libelle (id, langue, libelle) VALUES (3001, N'FR', N'connexion impossible')
INSERT INTO libelle (id, langue, libelle) VALUES (3002, N'FR', N'téléchargement en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3003, N'FR', N'élément introuvable')
INSERT INTO libelle (id, langue, libelle) VALUES (3004, N'FR', N'liste des fichiers illisible')
INSERT INTO libelle (id, langue, libelle) VALUES (3005, N'FR', N'lecture du fichier en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3006, N'FR', N'recherche en base en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3007, N'FR', N'chargement des produits')
INSERT INTO libelle (id, langue, libelle) VALUES (3008, N'FR', N'mise à jour de l''enregistrement en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3009, N'FR', N'chargement de la table en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3010, N'FR', N'paramètres illisibles')
INSERT INTO libelle (id, langue, libelle) VALUES (3011, N'FR', N'libellés illisibles')
INSERT INTO libelle (id, langue, libelle) VALUES (3012, N'FR', N'téléchargement réussi')
INSERT INTO libelle (id, langue, libelle) VALUES (3013, N'FR', N'mise à jour de la base en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3014, N'FR', N'mise à jour de la base réussie')
INSERT INTO libelle (id, langue, libelle) VALUES (3015, N'FR', N'écriture du fichier en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3016, N'FR', N'aucun fichier à traiter')
INSERT INTO libelle (id, langue, libelle) VALUES (3017, N'FR', N'création du fichier impossible')
INSERT INTO libelle (id, langue, libelle) VALUES (3018, N'FR', N'envoi du fichier en erreur')
INSERT INTO libelle (id, langue, libelle) VALUES (3019, N'FR', N'envoi du fichier réussi')
INSERT INTO libelle (id, langue, libelle) VALUES (40001, N'FR', N'Date')
INSERT INTO libelle (id, langue, libelle) VALUES (40002, N'FR', N'Niveau')
INSERT INTO libelle (id, langue, libelle) VALUES (40003, N'FR', N'Action')
INSERT INTO libelle (id, langue, libelle) VALUES (40004, N'FR', N'Message')
INSERT INTO libelle (id, langue, libelle) VALUES (40005, N'FR', N'Erreur système')
INSERT INTO libelle (id, langue, libelle) VALUES (40006, N'FR', N'Opération')
INSERT INTO libelle (id, langue, libelle) VALUES (40007, N'FR', N'Détail')
INSERT INTO libelle (id, langue, libelle) VALUES (40008, N'FR', N'Source')
INSERT INTO libelle (id, langue, libelle) VALUES (40009, N'FR', N'Destination')
INSERT INTO libelle (id, langue, libelle) VALUES (40010, N'FR', N'Arrêt')
INSERT INTO libelle (id, langue, libelle) VALUES (40011, N'FR', N'Numéro')
INSERT INTO libelle (id, langue, libelle) VALUES (40500, N'FR', N'Journal des erreurs')
INSERT INTO libelle (id, langue, libelle) VALUES (40501, N'FR', N'Envoyer par mail')
INSERT INTO libelle (id, langue, libelle) VALUES (50002, N'FR', N'Quitter')
INSERT INTO libelle (id, langue, libelle) VALUES (50005, N'FR', N'Saisie des ventes')
INSERT INTO libelle (id, langue, libelle) VALUES (50006, N'FR', N'Code barre')
INSERT INTO libelle (id, langue, libelle) VALUES (50007, N'FR', N'Description')
INSERT INTO libelle (id, langue, libelle) VALUES (50008, N'FR', N'Référence')
INSERT INTO libelle (id, langue, libelle) VALUES (50009, N'FR', N'Taille')
INSERT INTO libelle (id, langue, libelle) VALUES (50010, N'FR', N'Couleur')
INSERT INTO libelle (id, langue, libelle) VALUES (50011, N'FR', N'Téléchargement des fichiers ')
INSERT INTO libelle (id, langue, libelle) VALUES (50012, N'FR', N'Import des données')
INSERT INTO libelle (id, langue, libelle) VALUES (50013, N'FR', N'Mise à jour de la base en cours')
INSERT INTO libelle (id, langue, libelle) VALUES (50014, N'FR', N'Prêt pour la saisie')
INSERT INTO libelle (id, langue, libelle) VALUES (50015, N'FR', N'Saisie impossible')
INSERT INTO libelle (id, langue, libelle) VALUES (50016, N'FR', N'Produit inconnu')
INSERT INTO libelle (id, langue, libelle) VALUES (50017, N'FR', N'Prix inconnu')
INSERT INTO libelle (id, langue, libelle) VALUES (50018, N'FR', N'Vente enregistrée')
INSERT INTO libelle (id, langue, libelle) VALUES (50019, N'FR', N'Voulez-vous clôturer la caisse ?')
INSERT INTO libelle (id, langue, libelle) VALUES (50020, N'FR', N'La caisse est ouverte. Voulez-vous quitter le programme ?')
INSERT INTO libelle (id, langue, libelle) VALUES (50021, N'FR', N'Dernier article')
INSERT INTO libelle (id, langue, libelle) VALUES (50022, N'FR', N'Prix soldé')
INSERT INTO libelle (id, langue, libelle) VALUES (50023, N'FR', N'Nouvelle caisse ouverte, données mises à jour')
INSERT INTO libelle (id, langue, libelle) VALUES (50024, N'FR', N'Retour')
INSERT INTO libelle (id, langue, libelle) VALUES (50025, N'FR', N'Prix')
INSERT INTO libelle (id, langue, libelle) VALUES (50026, N'FR', N'Nouveau prix')
INSERT INTO libelle (id, langue, libelle) VALUES (50027, N'FR', N'Envoyer les ventes')
INSERT INTO libelle (id, langue, libelle) VALUES (50028, N'FR', N'Recevoir les données')
INSERT INTO libelle (id, langue, libelle) VALUES (50029, N'FR', N'Options')
INSERT INTO libelle (id, langue, libelle) VALUES (50030, N'FR', N'Inventaire')
INSERT INTO libelle (id, langue, libelle) VALUES (50031, N'FR', N'Retour produits')
INSERT INTO libelle (id, langue, libelle) VALUES (50032, N'FR', N'Retour défectueux')
INSERT INTO libelle (id, langue, libelle) VALUES (60000, N'FR', N'Caisse en cours')
INSERT INTO libelle (id, langue, libelle) VALUES (60001, N'FR', N'Clôture de la caisse')
INSERT INTO libelle (id, langue, libelle) VALUES (60002, N'FR', N'Articles')
INSERT INTO libelle (id, langue, libelle) VALUES (60003, N'FR', N'Montants')
INSERT INTO libelle (id, langue, libelle) VALUES (60004, N'FR', N'Ventes')
INSERT INTO libelle (id, langue, libelle) VALUES (60005, N'FR', N'Retours')
INSERT INTO libelle (id, langue, libelle) VALUES (60006, N'FR', N'Total')
INSERT INTO libelle (id, langue, libelle) VALUES (60007, N'FR', N'Détail')
INSERT INTO libelle (id, langue, libelle) VALUES (60008, N'FR', N'Articles retournés')
INSERT INTO libelle (id, langue, libelle) VALUES (60009, N'FR', N'Total des articles')
INSERT INTO libelle (id, langue, libelle) VALUES (60010, N'FR', N'Montant des ventes')
INSERT INTO libelle (id, langue, libelle) VALUES (60011, N'FR', N'Montant des retours')
INSERT INTO libelle (id, langue, libelle) VALUES (60012, N'FR', N'Montant total')
INSERT INTO libelle (id, langue, libelle) VALUES (60013, N'FR', N'Articles vendus')
INSERT INTO libelle (id, langue, libelle) VALUES (70000, N'FR', N'Détail de la caisse')
INSERT INTO libelle (id, langue, libelle) VALUES (70001, N'FR', N'Date')
INSERT INTO libelle (id, langue, libelle) VALUES (70002, N'FR', N'Code barre')
INSERT INTO libelle (id, langue, libelle) VALUES (70003, N'FR', N'Référence')
INSERT INTO libelle (id, langue, libelle) VALUES (70004, N'FR', N'Description')
INSERT INTO libelle (id, langue, libelle) VALUES (70005, N'FR', N'Taille')
INSERT INTO libelle (id, langue, libelle) VALUES (70006, N'FR', N'Couleur')
INSERT INTO libelle (id, langue, libelle) VALUES (70007, N'FR', N'Numéro')
INSERT INTO libelle (id, langue, libelle) VALUES (70008, N'FR', N'Exporté')
INSERT INTO libelle (id, langue, libelle) VALUES (70009, N'FR', N'Quantité')
INSERT INTO libelle (id, langue, libelle) VALUES (70010, N'FR', N'Prix')
INSERT INTO libelle (id, langue, libelle) VALUES (70011, N'FR', N'Total')
INSERT INTO libelle (id, langue, libelle) VALUES (70012, N'FR', N'Cette vente a déjà été exportée, elle ne peut pas être supprimée')
INSERT INTO libelle (id, langue, libelle) VALUES (70013, N'FR', N'Supprimer cette vente')
INSERT INTO libelle (id, langue, libelle) VALUES (80000, N'FR', N'Saisie manuelle')
INSERT INTO libelle (id, langue, libelle) VALUES (80001, N'FR', N'Référence')
INSERT INTO libelle (id, langue, libelle) VALUES (80002, N'FR', N'Couleur')
INSERT INTO libelle (id, langue, libelle) VALUES (80003, N'FR', N'Taille')
INSERT INTO libelle (id, langue, libelle) VALUES (80004, N'FR', N'Quitter')
INSERT INTO libelle (id, langue, libelle) VALUES (80005, N'FR', N'OK')
INSERT INTO libelle (id, langue, libelle) VALUES (90000, N'FR', N'Inventaire')
INSERT INTO libelle (id, langue, libelle) VALUES (90001, N'FR', N'Nom de l''inventaire')
INSERT INTO libelle (id, langue, libelle) VALUES (90002, N'FR', N'En-tête')
INSERT INTO libelle (id, langue, libelle) VALUES (90003, N'FR', N'Date de création')
INSERT INTO libelle (id, langue, libelle) VALUES (90004, N'FR', N'Quantité de la zone')
INSERT INTO libelle (id, langue, libelle) VALUES (90005, N'FR', N'Saisie')
INSERT INTO libelle (id, langue, libelle) VALUES (90006, N'FR', N'Code barre')
INSERT INTO libelle (id, langue, libelle) VALUES (90007, N'FR', N'Description')
INSERT INTO libelle (id, langue, libelle) VALUES (90008, N'FR', N'Couleur')
INSERT INTO libelle (id, langue, libelle) VALUES (90009, N'FR', N'Taille')
INSERT INTO libelle (id, langue, libelle) VALUES (90010, N'FR', N'Produits')
INSERT INTO libelle (id, langue, libelle) VALUES (90011, N'FR', N'Référence')
INSERT INTO libelle (id, langue, libelle) VALUES (90012, N'FR', N'Quantité')
INSERT INTO libelle (id, langue, libelle) VALUES (90013, N'FR', N'Suppr.')
INSERT INTO libelle (id, langue, libelle) VALUES (90014, N'FR', N'Cet inventaire existe déjà')
INSERT INTO libelle (id, langue, libelle) VALUES (90015, N'FR', N'Document enregistré')
INSERT INTO libelle (id, langue, libelle) VALUES (90016, N'FR', N'Document validé')
INSERT INTO libelle (id, langue, libelle) VALUES (90017, N'FR', N'Zones')
INSERT INTO libelle (id, langue, libelle) VALUES (90018, N'FR', N'Total')
INSERT INTO libelle (id, langue, libelle) VALUES (90999, N'FR', N'Produit inconnu')
INSERT INTO libelle (id, langue, libelle) VALUES (99001, N'FR', N'Quantité de la ligne')
INSERT INTO libelle (id, langue, libelle) VALUES (99002, N'FR', N'Quantité comptée')
INSERT INTO libelle (id, langue, libelle) VALUES (99003, N'FR', N'Quantité à ajouter')
INSERT INTO libelle (id, langue, libelle) VALUES (100000, N'FR', N'Retour produits')
INSERT INTO libelle (id, langue, libelle) VALUES (100001, N'FR', N'Numéro du retour')
INSERT INTO libelle (id, langue, libelle) VALUES (100002, N'FR', N'En-tête')
INSERT INTO libelle (id, langue, libelle) VALUES (100003, N'FR', N'Date de création')
INSERT INTO libelle (id, langue, libelle) VALUES (100004, N'FR', N'Quantité')
INSERT INTO libelle (id, langue, libelle) VALUES (100005, N'FR', N'Saisie')
INSERT INTO libelle (id, langue, libelle) VALUES (100006, N'FR', N'Code barre')
INSERT INTO libelle (id, langue, libelle) VALUES (100007, N'FR', N'Description')
INSERT INTO libelle (id, langue, libelle) VALUES (100008, N'FR', N'Couleur')
INSERT INTO libelle (id, langue, libelle) VALUES (100009, N'FR', N'Taille')
INSERT INTO libelle (id, langue, libelle) VALUES (100010, N'FR', N'Produits')
INSERT INTO libelle (id, langue, libelle) VALUES (100011, N'FR', N'Référence')
INSERT INTO libelle (id, langue, libelle) VALUES (100012, N'FR', N'Quantité')
INSERT INTO libelle (id, langue, libelle) VALUES (100013, N'FR', N'Suppr.')
INSERT INTO libelle (id, langue, libelle) VALUES (100014, N'FR', N'Ce retour existe déjà')
INSERT INTO libelle (id, langue, libelle) VALUES (100015, N'FR', N'Document enregistré')
INSERT INTO libelle (id, langue, libelle) VALUES (100016, N'FR', N'Document validé')
INSERT INTO libelle (id, langue, libelle) VALUES (100017, N'FR', N'Zone')
INSERT INTO libelle (id, langue, libelle) VALUES (100018, N'FR', N'Total')
INSERT INTO libelle (id, langue, libelle) VALUES (110000, N'FR', N'Retour défectueux')
INSERT INTO libelle (id, langue, libelle) VALUES (110001, N'FR', N'Numéro du retour')
INSERT INTO libelle (id, langue, libelle) VALUES (110002, N'FR', N'En-tête')
INSERT INTO libelle (id, langue, libelle) VALUES (110003, N'FR', N'Date de création')
INSERT INTO libelle (id, langue, libelle) VALUES (110004, N'FR', N'Quantité')
INSERT INTO libelle (id, langue, libelle) VALUES (110005, N'FR', N'Saisie')
INSERT INTO libelle (id, langue, libelle) VALUES (110006, N'FR', N'Code barre')
INSERT INTO libelle (id, langue, libelle) VALUES (110007, N'FR', N'Description')
INSERT INTO libelle (id, langue, libelle) VALUES (110008, N'FR', N'Couleur')
INSERT INTO libelle (id, langue, libelle) VALUES (110009, N'FR', N'Taille')
INSERT INTO libelle (id, langue, libelle) VALUES (110010, N'FR', N'Produits')
INSERT INTO libelle (id, langue, libelle) VALUES (110011, N'FR', N'Référence')
INSERT INTO libelle (id, langue, libelle) VALUES (110012, N'FR', N'Quantité')
INSERT INTO libelle (id, langue, libelle) VALUES (110013, N'FR', N'Suppr.')
INSERT INTO libelle (id, langue, libelle) VALUES (110014, N'FR', N'Ce retour existe déjà')
INSERT INTO libelle (id, langue, libelle) VALUES (110015, N'FR', N'Document enregistré')
INSERT INTO libelle (id, langue, libelle) VALUES (110016, N'FR', N'Document validé')
INSERT INTO libelle (id, langue, libelle) VALUES (110017, N'FR', N'Zone')
INSERT INTO libelle (id, langue, libelle) VALUES (110018, N'FR', N'Total')
GO
