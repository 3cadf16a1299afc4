-- Stand-in (outside code): a small sample of the host program's data for company DEMO, so that
-- every job of the F24 module can be tried from the start. Load it after src/F24.sql.

INSERT INTO tabanaz (codditt, az_ragsoc, az_persgiur, az_sia, az_codfis, az_pariva, az_indir, az_cap, az_comune, az_prov, az_abi, az_cab, az_codbanc)
VALUES ('DEMO', 'F24 DEMO S.R.L.', 'S', 'A1B2C', '01234567897', '01234567897', 'VIA ROMA 1', '20121', 'MILANO', 'MI', 3069, 1600, 1);

INSERT INTO tababi (ba_abi, ba_descr) VALUES
  (3069, 'BANCA DEL NORD S.P.A.'),
  (2008, 'BANCA DEL CENTRO S.P.A.'),
  (5034, 'CASSA DI RISPARMIO DEMO');

INSERT INTO tabcab (cb_abi, cb_cab, cb_descr) VALUES
  (3069, 1600, 'MILANO - SEDE'),
  (3069, 1601, 'MILANO - AGENZIA 1'),
  (2008, 5024, 'TORINO - AGENZIA 3'),
  (5034, 11701, 'BERGAMO - CENTRO');

INSERT INTO tabbanc (codditt, tb_codbanc, tb_descr, tb_abi, tb_cab, tb_csbf, tb_cin, tb_prefiban) VALUES
  ('DEMO', 1, 'C/C ORDINARIO BANCA DEL NORD', 3069, 1600, '000012345678', 'X', 'IT60'),
  ('DEMO', 2, 'C/C BANCA DEL CENTRO (SENZA CIN)', 2008, 5024, '000000987654', '', '');

INSERT INTO anagra (codditt, an_conto, an_tipo, an_descr1, an_abi, an_cab) VALUES
  ('DEMO', 11001, 'C', 'ROSSI MARIO', 2008, 5024),
  ('DEMO', 11002, 'C', 'BIANCHI COSTRUZIONI S.N.C.', 5034, 11701),
  ('DEMO', 11003, 'C', 'VERDI ANNA', 0, 0),
  ('DEMO', 40001, 'F', 'FORNITORE ESEMPIO S.P.A.', 3069, 1601);

INSERT INTO tabtrib (tr_codtrib, tr_descr, tr_sezione, tr_sottosez) VALUES
  ('1001', 'RITENUTE SU RETRIBUZIONI, PENSIONI, TRASFERTE', 2, 1),
  ('1040', 'RITENUTE SU REDDITI DI LAVORO AUTONOMO', 2, 1),
  ('1668', 'INTERESSI PAGAMENTO DILAZIONATO IMPOSTE', 2, 1),
  ('2003', 'IRES SALDO', 2, 1),
  ('4001', 'IRPEF SALDO', 2, 1),
  ('6001', 'IVA MENSILE GENNAIO', 2, 1), ('6002', 'IVA MENSILE FEBBRAIO', 2, 1),
  ('6003', 'IVA MENSILE MARZO', 2, 1), ('6004', 'IVA MENSILE APRILE', 2, 1),
  ('6005', 'IVA MENSILE MAGGIO', 2, 1), ('6006', 'IVA MENSILE GIUGNO', 2, 1),
  ('6007', 'IVA MENSILE LUGLIO', 2, 1), ('6008', 'IVA MENSILE AGOSTO', 2, 1),
  ('6009', 'IVA MENSILE SETTEMBRE', 2, 1), ('6010', 'IVA MENSILE OTTOBRE', 2, 1),
  ('6011', 'IVA MENSILE NOVEMBRE', 2, 1), ('6012', 'IVA MENSILE DICEMBRE', 2, 1),
  ('6031', 'IVA TRIMESTRALE 1 TRIMESTRE', 2, 1), ('6032', 'IVA TRIMESTRALE 2 TRIMESTRE', 2, 1),
  ('6033', 'IVA TRIMESTRALE 3 TRIMESTRE', 2, 1), ('6035', 'IVA ACCONTO', 2, 1),
  ('6099', 'IVA DICHIARAZIONE ANNUALE', 2, 1),
  ('DM10', 'CONTRIBUTI LAVORATORI DIPENDENTI', 3, 1),
  ('CXX', 'CONTRIBUTI GESTIONE SEPARATA', 3, 1),
  ('3802', 'ADDIZIONALE REGIONALE IRPEF', 4, 1),
  ('3800', 'IRAP SALDO', 4, 1),
  ('3847', 'ADDIZIONALE COMUNALE IRPEF ACCONTO', 5, 0),
  ('3848', 'ADDIZIONALE COMUNALE IRPEF SALDO', 5, 0),
  ('3918', 'IMU ALTRI FABBRICATI', 5, 0),
  ('P001', 'PREMI INAIL AUTOLIQUIDAZIONE', 6, 1),
  ('CM10', 'CONTRIBUTI ALTRI ENTI PREVIDENZIALI', 6, 2);

INSERT INTO tabnuma (codditt, nu_tipo, nu_serie, nu_anno, nu_numero) VALUES ('DEMO', 'F4', ' ', 0, 0);

-- VAT settlements: monthly November 2026, quarterly 3rd quarter 2026 (activity 0), a monthly
-- October 2026 credit, the annual 2025 record with its compensable credit.
INSERT INTO tablipe (codditt, tb_lipecodatti, tb_lpmentri, tb_lipeanno, tb_lipemese, tb_lipedebito, tb_lipecredito, tb_lipecredcomp, tb_lipecrednew, tb_lipeusiva, tb_lipedaivaf24, tb_lipedaf24iva) VALUES
  ('DEMO', 0, 'M', 2026, 11, 2450.30, 0, 0, 0, 0, 0, 0),
  ('DEMO', 0, 'M', 2026, 10, 300.00, 820.00, 0, 0, 0, 0, 0),
  ('DEMO', 0, 'T', 2026, 9, 1830.75, 0, 0, 0, 0, 0, 0),
  ('DEMO', 0, 'A', 2025, 0, 0, 0, 5000.00, 0, 0, 0, 0),
  ('DEMO', 0, 'M', 2026, 3, 0, 0, 0, 1200.00, 400.00, 250.00, 50.00);

-- Withholding payments of November 2026 (two with code 1040, one 1001).
INSERT INTO ritpag (codditt, rtp_progr, rtp_numrata, rtp_7cdtri, rtp_impritenut, rtp_annopag, rtp_mesepag) VALUES
  ('DEMO', 101, 1, '1040', 400.00, 2026, 11),
  ('DEMO', 102, 1, '1040', 250.50, 2026, 11),
  ('DEMO', 103, 1, '1001', 1320.00, 2026, 11),
  ('DEMO', 104, 2, '1040', 90.00, 2026, 10);

INSERT INTO tabcomu (co_codice, co_descr, co_prov, co_cap) VALUES
  ('F205', 'MILANO', 'MI', '20121'),
  ('L219', 'TORINO', 'TO', '10121'),
  ('A794', 'BERGAMO', 'BG', '24121'),
  ('H501', 'ROMA', 'RM', '00118');
