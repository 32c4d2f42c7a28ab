-- Sample Danea EasyFatt archive (from 2017.36 a Firebird database), made by crea_archivio.sh:
-- the tables and columns that DaneaToBman reads, with a few rows.

CREATE TABLE "TMagazz" ("Magazz" VARCHAR(50) NOT NULL PRIMARY KEY);

CREATE TABLE "TListini" ("NumListino" INTEGER NOT NULL PRIMARY KEY, "NomeListino" VARCHAR(50));

CREATE TABLE "TCodIva" ("CodIva" VARCHAR(10) NOT NULL PRIMARY KEY, "Aliquota" NUMERIC(5,2), "Descrizione" VARCHAR(60),
  "DescrizioneEstesa" VARCHAR(200), "PercDetraibile" NUMERIC(5,2));

CREATE TABLE "TCampiExtra" ("NumCampo" INTEGER NOT NULL PRIMARY KEY, "NomeCampo" VARCHAR(50));

CREATE TABLE "TArticoli" ("IDArticolo" INTEGER NOT NULL PRIMARY KEY, "CodArticolo" VARCHAR(30), "Descrizione" VARCHAR(200),
  "Categoria" VARCHAR(50), "Sottocategoria" VARCHAR(50), "Produttore" VARCHAR(50), "UM" VARCHAR(10), "Note" VARCHAR(500),
  "CodIva" VARCHAR(10), "Prezzo1" NUMERIC(15,4), "Prezzo2" NUMERIC(15,4), "Prezzo3" NUMERIC(15,4),
  "Extra1" VARCHAR(100), "Extra2" VARCHAR(100), "Extra3" VARCHAR(100), "Immagine" BLOB SUB_TYPE 0);

CREATE TABLE "TArticoliTaglie" ("IDArticolo" INTEGER NOT NULL, "Taglia" VARCHAR(20) NOT NULL, "Ordinam" INTEGER);

CREATE TABLE "TArticoliColori" ("IDArticolo" INTEGER NOT NULL, "Colore" VARCHAR(30) NOT NULL);

CREATE TABLE "TArticoliTaglieColori" ("IDArticolo" INTEGER NOT NULL, "Taglia" VARCHAR(20), "Colore" VARCHAR(30), "CodBarre" VARCHAR(30));

CREATE TABLE "TMovMagazz" ("IDMov" INTEGER NOT NULL PRIMARY KEY, "IDArticolo" INTEGER NOT NULL, "Magazz" VARCHAR(50), "Lotto" VARCHAR(50),
  "QtaCaricata" NUMERIC(15,4), "QtaScaricata" NUMERIC(15,4));

CREATE TABLE "TAnagrafica" ("IDAnagr" INTEGER NOT NULL PRIMARY KEY, "CodAnagr" VARCHAR(20), "Tipo" VARCHAR(1), "Nome" VARCHAR(100),
  "Indirizzo" VARCHAR(100), "Cap" VARCHAR(10), "Citta" VARCHAR(50), "Prov" VARCHAR(2), "Nazione" VARCHAR(50), "PartitaIva" VARCHAR(20),
  "CodFiscale" VARCHAR(20), "Tel" VARCHAR(30), "Cell" VARCHAR(30), "Email" VARCHAR(100), "Pec" VARCHAR(100), "Note" VARCHAR(500));

INSERT INTO "TMagazz" VALUES ('  -  Tutti  -');
INSERT INTO "TMagazz" VALUES ('Magazzino principale');
INSERT INTO "TMagazz" VALUES ('Negozio centro');
INSERT INTO "TMagazz" VALUES ('Deposito esterno');

INSERT INTO "TListini" VALUES (1, 'Listino pubblico');
INSERT INTO "TListini" VALUES (2, 'Rivenditori');
INSERT INTO "TListini" VALUES (3, 'Ingrosso');

INSERT INTO "TCodIva" VALUES ('22', 22, 'Iva 22%', 'Aliquota ordinaria 22%', 100);
INSERT INTO "TCodIva" VALUES ('10', 10, 'Iva 10%', 'Aliquota ridotta 10%', 100);
INSERT INTO "TCodIva" VALUES ('N4', 0, 'Esente art. 10', 'Operazione esente art. 10 DPR 633/72', 0);

INSERT INTO "TCampiExtra" VALUES (1, 'Materiale');
INSERT INTO "TCampiExtra" VALUES (2, 'Stagione');
INSERT INTO "TCampiExtra" VALUES (3, '');

-- 1: sizes and colours, their lots in three warehouses; 2: two lots and a photo; 3: no lot;
-- 4: no code, which Bman refuses.
INSERT INTO "TArticoli" VALUES (1, 'MAG001', 'Maglietta cotone', 'Abbigliamento', 'T-shirt', 'Tessiture Rossi', 'pz', 'Lavare a 30 gradi',
  '22', 19.90, 15.50, 12.00, 'Cotone', 'Estate', 'x', NULL);
INSERT INTO "TArticoli" VALUES (2, 'PEN002', 'Penna a sfera blu', 'Cancelleria', 'Penne', 'ScriviBene', 'pz', NULL,
  '22', 1.20, 0.90, 0.75, 'Plastica', NULL, NULL,
  x'89504E470D0A1A0A0000000D494844520000000400000004080200000026930929000000104944415478DA63B8A0A000470CC47100C54311018793F00A0000000049454E44AE426082');
INSERT INTO "TArticoli" VALUES (3, 'LIB003', 'Libro di testo', 'Editoria', NULL, 'Edizioni Verdi', 'pz', NULL,
  'N4', 25.00, 22.00, 20.00, NULL, NULL, NULL, NULL);
INSERT INTO "TArticoli" VALUES (4, NULL, 'Articolo senza codice', NULL, NULL, NULL, 'pz', NULL,
  '10', 5.00, 4.00, 3.00, NULL, NULL, NULL, NULL);

INSERT INTO "TArticoliTaglie" VALUES (1, 'S', 1);
INSERT INTO "TArticoliTaglie" VALUES (1, 'M', 2);
INSERT INTO "TArticoliTaglie" VALUES (1, 'L', 3);
INSERT INTO "TArticoliColori" VALUES (1, 'Blu');
INSERT INTO "TArticoliColori" VALUES (1, 'Rosso');
INSERT INTO "TArticoliTaglieColori" VALUES (1, 'M', 'Blu', '8001234567890');
INSERT INTO "TArticoliTaglieColori" VALUES (1, 'S', 'Rosso', '8001234567883');
INSERT INTO "TArticoliTaglieColori" VALUES (1, 'L', 'Blu', NULL);

INSERT INTO "TMovMagazz" VALUES (1, 1, 'Magazzino principale', 'S/Blu', 5, 0);
INSERT INTO "TMovMagazz" VALUES (2, 1, 'Magazzino principale', 'M/Blu', 10, 3);
INSERT INTO "TMovMagazz" VALUES (3, 1, 'Negozio centro', 'M/Rosso', 4, 0);
INSERT INTO "TMovMagazz" VALUES (4, 1, 'Deposito esterno', 'L/Rosso', 2, 0);
INSERT INTO "TMovMagazz" VALUES (5, 2, 'Magazzino principale', 'L2024A', 20, 5);
INSERT INTO "TMovMagazz" VALUES (6, 2, 'Negozio centro', 'L2024B', 8, 0);
INSERT INTO "TMovMagazz" VALUES (7, 2, 'Deposito esterno', 'L2023Z', 3, 3);
INSERT INTO "TMovMagazz" VALUES (8, 3, 'Magazzino principale', NULL, 50, 10);
INSERT INTO "TMovMagazz" VALUES (9, 3, 'Negozio centro', NULL, 12, 0);
INSERT INTO "TMovMagazz" VALUES (10, 3, 'Deposito esterno', NULL, 7, 2);
INSERT INTO "TMovMagazz" VALUES (11, 4, 'Magazzino principale', NULL, 1, 0);

INSERT INTO "TAnagrafica" VALUES (1, 'C0001', 'C', 'Rossi Mario S.r.l.', 'Via Roma 1', '20121', 'Milano', 'MI', 'Italia', '01234567890',
  '01234567890', '02 1234567', '333 1234567', 'info@rossi.example', 'rossi@pec.example', 'Cliente dal 2015');
INSERT INTO "TAnagrafica" VALUES (2, 'F0001', 'F', 'Forniture Bianchi S.p.A.', 'Corso Italia 20', '10121', 'Torino', 'TO', 'Italia', '09876543210',
  '09876543210', '011 7654321', NULL, 'ordini@bianchi.example', NULL, NULL);
INSERT INTO "TAnagrafica" VALUES (3, 'C0002', 'C', 'Verdi Anna', 'Piazza Duomo 3', '50122', 'Firenze', 'FI', 'Italia', NULL,
  'VRDNNA80A41D612X', NULL, '347 9876543', 'anna.verdi@mail.example', NULL, NULL);

COMMIT;
