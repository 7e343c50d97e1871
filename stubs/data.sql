-- Stand-in data: it stands in for the data that the company's ERP and plant set-up supply
-- (orders, operators, machines, phases), for trying the program by hand on this machine.
-- Load it after db/schema.sql into a fresh database:
--   psql -v ON_ERROR_STOP=1 -d timeline -f db/schema.sql
--   psql -v ON_ERROR_STOP=1 -d timeline -f stubs/data.sql
--
-- Operators (idoperatore, name, password): 1 Rossi Mario 1234, 2 Bianchi Luca 5678.
-- Terminal 1 (the default setting Terminale = 1, machine IdMacchina = 1) works phases
-- TAG, PIE, SAL, BUR; IMB belongs to terminal 2 only.
--
-- Order lines (rigord) with a barcode of each length that the program reads as that line
-- (15 characters: 0-5 + 12-14; 18 characters: 3-8 + 15-17):
--   240101001  15: 240101000000001  18: 000240101000000001
--              jobs TAG, PIE (and IMB for terminal 2); missing on terminal 1: SAL, BUR
--   240101002  15: 240101000000002  18: 000240101000000002
--              jobs SAL, BUR; missing on terminal 1: TAG, PIE
--   240102001  15: 240102000000001  18: 000240102000000001
--              job TAG; missing on terminal 1: PIE, SAL, BUR
--
-- Maintenance on terminal 1's phases: 1 is overdue (three days ago), 2 is due in ten days.
-- Dates are computed when the file is loaded.

INSERT INTO operatore (idoperatore, nome, password, multilavoro) VALUES
    (1, 'Rossi Mario', '1234', 1),
    (2, 'Bianchi Luca', '5678', 0);

INSERT INTO macchine (risorsa, descrizione, tempo, tipolavorazione, qtatempo) VALUES
    (1, 'Laser fibra 3 kW', NULL, 'TAG', NULL),
    (2, 'Pressa piegatrice 100 t', NULL, 'PIE', NULL),
    (3, 'Saldatrice robot', NULL, 'SAL', NULL);

-- Phases: descriptions beginning with P or B always ask to confirm the quantity.
INSERT INTO tabelle (tipo, codice, descrizione, valore) VALUES
    ('LAV', 'TAG', 'Taglio laser', NULL),
    ('LAV', 'PIE', 'Piegatura', NULL),
    ('LAV', 'SAL', 'Saldatura', NULL),
    ('LAV', 'BUR', 'Burattatura', NULL),
    ('LAV', 'IMB', 'Imballaggio', NULL);

-- Note types (TIP) and note descriptions (ANM); each ANM code begins with its TIP code.
INSERT INTO tabelle (tipo, codice, descrizione, valore) VALUES
    ('TIP', 'QUA', 'Qualità', NULL),
    ('TIP', 'MAT', 'Materiale', NULL),
    ('TIP', 'MAC', 'Macchina', NULL),
    ('ANM', 'QUA01', 'Graffi sulla superficie', NULL),
    ('ANM', 'QUA02', 'Misure fuori tolleranza', NULL),
    ('ANM', 'MAT01', 'Materiale mancante', NULL),
    ('ANM', 'MAT02', 'Materiale difettoso', NULL),
    ('ANM', 'MAC01', 'Fermo macchina per guasto', NULL),
    ('ANM', 'MAC02', 'Attrezzatura da sostituire', NULL);

INSERT INTO terminalelavorazioni (idterminale, codicelavorazione) VALUES
    (1, 'TAG'),
    (1, 'PIE'),
    (1, 'SAL'),
    (1, 'BUR'),
    (2, 'IMB');

INSERT INTO comande (clirep, rigord, ragsoc, desart) VALUES
    ('1001', 240101001, 'Carpenteria Esposito Srl', 'Staffa di fissaggio zincata 100 mm'),
    ('1001', 240101002, 'Carpenteria Esposito Srl', 'Pannello laterale verniciato 200x400'),
    ('1002', 240102001, 'Meccanica Ferri SpA', 'Telaio saldato 500x500');

-- Jobs: provar__2 = comande.clirep; datmax is text (YYYY-MM-DD) so it sorts by date.
INSERT INTO produz (idriga, numord, codart, codcli, datmax, datapr, seq, tempo, qta, qtapro,
                    prodot, fase, rigord, provar__2, rowid, stato, ragsoc, desart) VALUES
    (1, '240101', 'STF-100', 1001, to_char(CURRENT_DATE + 7, 'YYYY-MM-DD'), to_char(CURRENT_DATE - 2, 'YYYY-MM-DD'),
        10, 0, 250, 0, 'NO', 'TAG', 240101001, '1001', 1, '1',
        'Carpenteria Esposito Srl', 'Staffa di fissaggio zincata 100 mm'),
    (2, '240101', 'STF-100', 1001, to_char(CURRENT_DATE + 7, 'YYYY-MM-DD'), to_char(CURRENT_DATE - 2, 'YYYY-MM-DD'),
        20, 0, 250, 0, NULL, 'PIE', 240101001, '1001', 2, '0',
        'Carpenteria Esposito Srl', 'Staffa di fissaggio zincata 100 mm'),
    (3, '240101', 'STF-100', 1001, to_char(CURRENT_DATE + 7, 'YYYY-MM-DD'), to_char(CURRENT_DATE - 2, 'YYYY-MM-DD'),
        50, 0, 250, 0, NULL, 'IMB', 240101001, '1001', 3, '0',
        'Carpenteria Esposito Srl', 'Staffa di fissaggio zincata 100 mm'),
    (4, '240101', 'PNL-200', 1001, to_char(CURRENT_DATE + 3, 'YYYY-MM-DD'), to_char(CURRENT_DATE - 2, 'YYYY-MM-DD'),
        30, 0, 120, 0, NULL, 'SAL', 240101002, '1001', 4, '0',
        'Carpenteria Esposito Srl', 'Pannello laterale verniciato 200x400'),
    (5, '240101', 'PNL-200', 1001, to_char(CURRENT_DATE + 3, 'YYYY-MM-DD'), to_char(CURRENT_DATE - 2, 'YYYY-MM-DD'),
        40, 0, 120, 0, 'NO', 'BUR', 240101002, '1001', 5, '1',
        'Carpenteria Esposito Srl', 'Pannello laterale verniciato 200x400'),
    (6, '240102', 'TEL-050', 1002, to_char(CURRENT_DATE + 14, 'YYYY-MM-DD'), to_char(CURRENT_DATE - 1, 'YYYY-MM-DD'),
        10, 0, 40, 0, NULL, 'TAG', 240102001, '1002', 6, '0',
        'Meccanica Ferri SpA', 'Telaio saldato 500x500');

INSERT INTO manutenzione (id, id_macchina, id_operatore, lavorazione, descrizione, ripetizione,
                          prima_programmazione, prossima_programmazione, stato) VALUES
    (1, 1, NULL, 'TAG', 'Pulizia lente e ugello del laser', 7,
        CURRENT_DATE - 10, CURRENT_DATE - 3, 1),
    (2, 2, 0, 'PIE', 'Controllo livello olio pressa piegatrice', 30,
        CURRENT_DATE - 20, CURRENT_DATE + 10, 1);

-- One note already written on the first order line.
INSERT INTO anomalia (id, idoperatore, tipo, anomalia, note, qta, data, rigord) VALUES
    (1, 2, 'QUA', 'QUA01', 'Graffi su alcuni pezzi del primo lotto', 3,
        CURRENT_TIMESTAMP - interval '1 day', '240101001');

-- Sequences continue after the ids given above.
SELECT setval(pg_get_serial_sequence('produz', 'idriga'), (SELECT max(idriga) FROM produz));
SELECT setval(pg_get_serial_sequence('anomalia', 'id'), (SELECT max(id) FROM anomalia));
SELECT setval('rapportino_id_seq', coalesce((SELECT max(idrapportino) FROM rapportino), 0) + 1, false);
