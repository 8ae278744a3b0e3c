-- Sample rows for the stand-in database (run after src/iMoney.sql): two cities, six clients spread
-- over the questionnaire's criteria, the company's invoicing row. Dates as the stand-in writes them.
INSERT INTO tCiudad (ClaveCiudad, AltoRiesgo) VALUES ('GDL', 0), ('TIJ', 1);

INSERT INTO tCliente (NumEmp, ClaveCliente, Nombre, ClaveSector, ClaveCiudad, IncEnEdoCta, Extranjero, PersonaMoral, Fideicomiso, Eliminado,
                      FechaAlta, ClaveRiesgo, ClaveId, IdPersonaAdmon, FecActExp, FecUltAct, FecVencId, FecUltInuI1) VALUES
(1, 'C001', 'Juan Pérez Gómez', 'COM', 'GDL', 1, 0, 0, 0, 0, '2021-03-15 00:00:00', 'B', 'INE', NULL, '2021-06-01 00:00:00', '2021-06-01 00:00:00', '2021-11-30 00:00:00', '2021-08-10 00:00:00'),
(1, 'C002', 'Comercial del Norte SA de CV', 'COM', 'TIJ', 1, 0, 1, 0, 0, '2021-05-20 00:00:00', 'A', 'ACT', 10, '2022-02-01 00:00:00', '2021-05-20 00:00:00', NULL, '2021-09-01 00:00:00'),
(1, 'C003', 'Fideicomiso Alfa', 'FIN', 'GDL', 0, 0, 1, 1, 0, '2022-01-10 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL, NULL),
(1, 'C004', 'John Smith', 'SER', 'TIJ', 1, 1, 0, 0, 0, '2021-12-31 00:00:00', 'C', 'PAS', NULL, '2021-12-31 00:00:00', '2021-12-31 00:00:00', '2022-05-01 00:00:00', '2022-03-03 00:00:00'),
(1, 'C005', 'María López Ruiz', 'COM', 'GDL', 1, 0, 0, 0, 0, '2020-07-07 00:00:00', 'B', 'INE', NULL, '2021-01-01 00:00:00', '2022-01-15 00:00:00', '2021-02-28 00:00:00', NULL),
(1, 'C006', 'Cliente Dado de Baja', 'COM', 'TIJ', 1, 0, 0, 0, 1, '2021-04-04 00:00:00', 'B', 'INE', NULL, '2021-04-04 00:00:00', '2021-04-04 00:00:00', '2021-10-10 00:00:00', '2021-04-04 00:00:00');

INSERT INTO tStrucFact (NumEmp, sEmNombre, sEmRFC) VALUES (1, 'Casa de Empeño Ejemplo SA de CV', 'CEE010101AB1');
