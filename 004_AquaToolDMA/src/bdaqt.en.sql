-- Plantilla inglesa (bdaqt.0.en): se aplica sobre una copia de bdaqt.0 y pone en inglés los nombres de sus listas;
-- las filas y los códigos son los mismos.
UPDATE TAuxElemTipo SET Nombre = v.column2 FROM (VALUES (10, 'Node'), (11, 'Groundwater'), (12, 'Reservoir'), (20, 'Intermediate inflow'),
  (21, 'Surface water'), (30, 'Consumptive demand'), (40, 'Intake'), (50, 'Conduit type 1'), (51, 'Conduit type 2'), (52, 'Conduit type 3'),
  (53, 'Conduit type 4'), (54, 'Conduit type 5'), (60, 'Additional pumping'), (70, 'Artificial recharge'), (80, 'Hydropower plant'), (90, 'Return'),
  (100, 'Alarm indicator'), (110, 'Tank aquifer'), (111, 'Spring aquifer'), (112, 'Single-cell aquifer'), (113, 'Multicell aquifer'),
  (114, 'Three-level aquifer'), (115, 'Homogeneous rectangular aquifer 1 river'), (116, 'Rectangular aquifer 2 rivers'), (117, 'Eigenvalue aquifer')) AS v
  WHERE CodElem = v.column1;

UPDATE TAuxTipoDato SET TipoDato = v.column2 FROM (VALUES (1, '01 - January'), (2, '02 - February'), (3, '03 - March'), (4, '04 - April'),
  (5, '05 - May'), (6, '06 - June'), (7, '07 - July'), (8, '08 - August'), (9, '09 - September'), (10, '10 - October'), (11, '11 - November'),
  (12, '12 - December'), (101, 'Maximum volume'), (102, 'Target volume'), (103, 'Minimum volume'), (121, 'Evaporation rate'),
  (201, 'Reservoir volume'), (202, 'Inflows'), (208, 'Maximum flow'), (209, 'Minimum flow'), (210, 'Monthly peak'), (211, 'Target flow'),
  (212, 'Gauged flow'), (213, 'Recharge'), (214, 'Monthly demand'), (215, 'Evaporation alpha'), (220, 'Stretch cost'),
  (700, '------ SimRisk statistics --------------'), (701, 'Reservoir risk level (%)'), (702, '% reservoir volume for state probabilities'),
  (703, 'Demand risk level (%)'), (704, '% demand for failure risk'), (1001, 'Temperature'), (1002, 'DO'), (1003, 'BOD'),
  (1007, 'Phytoplankton'), (1008, 'Zooplankton'), (1009, 'Macrophytes')) AS v
  WHERE CodTipoDato = v.column1;
UPDATE TAuxTipoDato SET NombreElemTipo = (SELECT Nombre FROM TAuxElemTipo WHERE CodElem = CodElemTipo) WHERE NombreElemTipo <> '';

UPDATE TAuxTiposMasasAgua SET TipoMasa = v.column2 FROM (VALUES (0, 'None'), (1, 'River'), (2, 'Lake'), (3, 'Reservoir'),
  (4, 'Transitional water'), (5, 'Coastal water'), (6, 'Groundwater body')) AS v
  WHERE CodTipoMasa = v.column1;

UPDATE MC_TAuxTablas SET Etiqueta = v.column2, Unidades = replace(replace(Unidades, 'fracción del día', 'fraction of day'), 'día', 'day')
  FROM (VALUES (1, 'Reaeration constant (Ka)'), (2, 'Organic matter decay constant (Kd)'), (3, 'Organic matter settling vel. (Vsd)'),
  (4, 'Organic nitrogen decay constant (Knoa)'), (5, 'Organic nitrogen settling vel.'), (6, 'Ammonium nitrification constant'),
  (7, 'Denitrification constant'), (8, 'Phytoplankton respiration constant'), (9, 'Phytoplankton settling vel.'),
  (10, 'Organic phosphorus decay constant'), (11, 'Organic phosphorus settling vel.'), (12, 'Mean radiation'), (13, 'Photoperiod'),
  (14, 'Wind speed'), (15, 'Light saturation intensity'), (16, 'Base light attenuation coef.'), (17, 'Additional light attenuation coef.'),
  (18, 'Inorganic phosphorus decay constant'), (19, 'Phytoplankton growth constant')) AS v
  WHERE Id = v.column1;

-- Escenario 0, la plantilla de los escenarios nuevos: título, contaminantes, curva constante y primer tóxico.
UPDATE MC_DatosGenerales SET Titulo1 = 'Title' WHERE CodEscenario = 0;
UPDATE MCDatosGeneralesContaminantes SET NombreContaminante = (SELECT TipoDato FROM TAuxTipoDato WHERE CodTipoDato = 1000 + IdCont) WHERE CodEscenario = 0;
UPDATE MC_curvasModulacion SET NomCurva = 'Constant' WHERE id = 1;
UPDATE MCTX_DatosGenerales SET NombreContaminante = 'Suspended solids' WHERE CodEscenario = 0 AND idCont = 1;
