-- Plantilla de la base de datos de un proyecto nuevo (bdaqt.0, bdaqt.0.en): las tablas de AQTDataSet ya en la
-- versión 5.21 de la base de datos, las vistas de aportaciones y los datos auxiliares que el programa lee.
-- Sin escenarios: Data.PrimerEscenario crea el primero (código 1).
-- Tipos como los de Jet: INT = entero largo, SMALLINT = entero, TINYINT = byte, REAL = simple, DOUBLE = doble, BIT = sí/no.

CREATE TABLE Aportacion (FuenteDatos INT, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, FuenteDatosCalidad INT, FuenteDatosCalidadToxicos SMALLINT DEFAULT 1, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE BombeosAdic (gtQMaxBombeo REAL, gtValUmbPC REAL, gtNPrioridad INT, gtNivelSumMax REAL, pCodAcuifBombeo INT, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, pAccElemBombeo INT, pParContBombeo INT, OP_NivDem DOUBLE DEFAULT 0, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE CentralHidro (pQMax REAL, pQMinTurb REAL, pCoefEnergia REAL, pCMinTurb REAL, pCodEmbalsePie TEXT, PSBCBC REAL, gtNPrioridad SMALLINT, gtIndAlarma INT, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, RKCoefRestr DOUBLE, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE DemandaCons (pAccElemBombeo INT, pParContBombeo INT, pAccElemRecarga INT, aGC10A REAL, aGC2A REAL, aGC1A REAL, aGFAFA REAL, aGFAFM REAL, aGFM REAL, gtQMaxBombeo REAL, gtCodDTM SMALLINT, gtValUmbPC REAL,
  CodElemento INT NOT NULL, CodEscenario INT NOT NULL, pAcuBombeo INT, pAcuRecarga INT, RKCoefRestr DOUBLE DEFAULT 0, aGCUm INT DEFAULT 8, aGCU10a INT DEFAULT 10,
  OP_N1 SMALLINT DEFAULT 50, OP_N2 SMALLINT DEFAULT 70, OP_N3 SMALLINT DEFAULT 90, OP_ElemRetorno INT DEFAULT -1, OP_CoefRetorno REAL DEFAULT 0, OP_NPrioridad SMALLINT DEFAULT 1,
  gtIndAlarma INT DEFAULT -1, OP_NivDemBom DOUBLE DEFAULT 0, OP_NpriBom INT DEFAULT 0, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE ElemRetorno (pNombre VARCHAR(40), pNudoConecta INT, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE IndicAlarma (gtNombre VARCHAR(40), CodElemento INT NOT NULL, CodEscenario INT NOT NULL, tipoCurva INT, tipoElemento INT, tipoAccion INT, mesesAportacion INT, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE Modelos (CodModelo INT NOT NULL PRIMARY KEY, NombreCorto VARCHAR(50), Version REAL DEFAULT 0);
CREATE TABLE RecargaArtif (AccElemRecarga INT, CodAcuifDestino INT, QMaxRecarga REAL, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE TAuxArchivos (Id INTEGER PRIMARY KEY AUTOINCREMENT, CodDato INT, Columna TINYINT, Titulo VARCHAR(50), TipoDato INT, CodEscenario INT);
CREATE TABLE TAuxCondiHidra (cod INT NOT NULL PRIMARY KEY, pCodConduc INT, pCaudal INT, pIncH INT, CodEscenario INT);
CREATE TABLE TAuxElemTipo (CodElem INT NOT NULL PRIMARY KEY, Nombre VARCHAR(50));
CREATE TABLE TAuxEscElem (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, CodTipoElem INT, NomElem VARCHAR(50), NudoOrigen INT, NudoDestino INT, NumUser INT, PRIMARY KEY (CodEscenario, CodElemento));
CREATE TABLE TAuxGeomEmb (id INTEGER PRIMARY KEY AUTOINCREMENT, pCota REAL, pSuperficie REAL, pVolumen REAL, CodElemento INT, CodEscenario INT);
CREATE TABLE TAuxIAEmbalses (gtCodEmbalse INT NOT NULL, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, PRIMARY KEY (gtCodEmbalse, CodElemento, CodEscenario));
CREATE TABLE TAuxIAVolCoef (gtMes SMALLINT NOT NULL, gtVolumen REAL, gtCoeficiente REAL, CodElemento VARCHAR(9) NOT NULL, CodEscenario INT NOT NULL, orden INT NOT NULL, PRIMARY KEY (gtMes, CodElemento, CodEscenario, orden));
CREATE TABLE TAuxMensualHistor (Annio SMALLINT NOT NULL, Mes SMALLINT NOT NULL, Valor REAL, TipoDato INT NOT NULL, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, PRIMARY KEY (CodEscenario, CodElemento, TipoDato, Annio, Mes));
CREATE TABLE TAuxMensualMedio (Mes SMALLINT NOT NULL, Valor REAL, TipoDato INT NOT NULL, CodElemento INT NOT NULL, CodEscenario INT NOT NULL, PRIMARY KEY (CodEscenario, CodElemento, TipoDato, Mes));
CREATE TABLE TAuxParCont (CodParCont INT NOT NULL, CodAcu INT NOT NULL, Nombre VARCHAR(50), CodEscenario INT NOT NULL, PRIMARY KEY (CodParCont, CodAcu, CodEscenario));
CREATE TABLE TAuxTipoDato (CodTipoDato INT NOT NULL PRIMARY KEY, TipoDato VARCHAR(50), CodElemTipo INT DEFAULT 0, NombreElemTipo VARCHAR(50) DEFAULT '');
CREATE TABLE TomaDemanda (pElemRetorno INT, pCoefRetorno REAL, pCoefConsumo REAL, pCotaToma REAL, gtDotAnual REAL, gtNPrioridad SMALLINT, gtIndAlarma INT, gtQAnualMensual INT,
  CodElemento INT NOT NULL, CodEscenario INT NOT NULL, RKCoefRestr DOUBLE, gtIndCosteFlujo INT, aNivelFallo SMALLINT, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE Embalses (pQMaxSueltas REAL, pNVertidos INT, pCodAcuifInfilt INT, pAccElemInfilt INT, pInfCoefA REAL, pInfCoefB REAL, pInfCoefC REAL, gtNPrioridad SMALLINT, aVInicial REAL, CTApoHMA INT, CTEvaHMA INT,
  CodElemento INT NOT NULL, CodEscenario INT NOT NULL, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE Acuiferos (CodElemento INT NOT NULL, CodEscenario INT NOT NULL, pAlfa REAL, gtValUmbPC REAL, aVInicial REAL, gtContBombeos INT, VolA_3n REAL, VolB_3n REAL, Tx_rect REAL, Ty_rect REAL, cS_rect REAL, Lx_rect REAL, Ly_rect REAL,
  AlfaRio REAL, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE Conducciones (CodElemento INT NOT NULL, CodEscenario INT NOT NULL, pCodAcuifInfilt INT, pAccElemInfilt INT, pInfCoefA REAL, pInfCoefB REAL, pInfCoefC REAL, pCotaEntrada REAL, pCotaSalida REAL, gtCosteFlujo REAL,
  gtIndAlarma INT, gtAccIndA SMALLINT, gtPriQMin SMALLINT, gtVMaxAnual REAL, aNivelFallo SMALLINT, pParControl INT, gtIndCosteFlujo INT, coefRepConAcu REAL,
  OP_N1 SMALLINT DEFAULT 50, OP_N2 SMALLINT DEFAULT 70, OP_N3 SMALLINT DEFAULT 90, PRIMARY KEY (CodElemento, CodEscenario));
CREATE TABLE AcuifAutovalores (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, IndiceAutovalor INT NOT NULL, Valor REAL, PRIMARY KEY (CodEscenario, CodElemento, IndiceAutovalor));
CREATE TABLE AcuifEstadoInicial (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, IndiceAutovalor INT NOT NULL, Valor REAL, PRIMARY KEY (CodEscenario, CodElemento, IndiceAutovalor));
CREATE TABLE MC_ctmt1orden (gtCodOrigen INT NOT NULL, codCtte INT NOT NULL, ctteDegradacion DOUBLE, velocSediment DOUBLE, CodEscenario INT NOT NULL, PRIMARY KEY (gtCodOrigen, codCtte, CodEscenario));
CREATE TABLE MC_curvasModulacion (id INT NOT NULL, NomCurva VARCHAR(100), oct DOUBLE, nov DOUBLE, dic DOUBLE, ene DOUBLE, feb DOUBLE, mar DOUBLE, abr DOUBLE, may DOUBLE, jun DOUBLE, jul DOUBLE, ago DOUBLE, sep DOUBLE,
  CodEscenario INT NOT NULL, PRIMARY KEY (id, CodEscenario));
CREATE TABLE MC_DatosGenerales (CodEscenario INT NOT NULL PRIMARY KEY, Titulo1 VARCHAR(150), Titulo2 VARCHAR(150), ModTemper BIT, ModContArbitrarios INT, ModOD BIT, ModNitrogeno BIT, ModFito BIT,
  ArchAport VARCHAR(255) DEFAULT 'gescal.apo', ArchResul VARCHAR(255), MetodoTemp INT DEFAULT 0, NumToxicos INT DEFAULT 0);
CREATE TABLE MC_Depuracion (codOrigen INT NOT NULL, TipoContam INT NOT NULL, concSalida DOUBLE, CodEscenario INT NOT NULL, PRIMARY KEY (codOrigen, TipoContam, CodEscenario));
CREATE TABLE MC_DGConducciones (gtCodOrigen INT NOT NULL, seSimula TINYINT, resultParciales BIT, dispersion DOUBLE, longitud DOUBLE, difCalculo DOUBLE, FormHidraul TINYINT, coefHidraul DOUBLE, anchoExpHidraul DOUBLE,
  pteSoCoefHidaul DOUBLE, pteTrExpHidraul DOUBLE, salinInicio INT, salinFinal DOUBLE, CodEscenario INT NOT NULL, SimulaContDifusa BIT, PRIMARY KEY (gtCodOrigen, CodEscenario));
CREATE TABLE MC_DGEmbalses (gtCodOrigen INT NOT NULL, srEpilimnion BIT, srHipolimnion BIT, resParciales BIT, dispEpiHipo DOUBLE, NumCurvaDisp INT, fracEpiVIni DOUBLE, fracQentEpi DOUBLE, ncQentEpi INT, fracQsalEpi DOUBLE,
  ncQsalEpi DOUBLE, valTermoclina DOUBLE, ncTermoclina INT, CodEscenario INT NOT NULL, SimulaFlujoSedimentos BIT, intTpoCalculo INT, PRIMARY KEY (gtCodOrigen, CodEscenario));
CREATE TABLE MC_OxigenoDisuelto (gtCodOrigen INT NOT NULL, ctteReairKA DOUBLE, ctteDegrMatOrgKd DOUBLE, ctteSedimMatOrgVsd DOUBLE, ctteDegrNitOrgKnoa DOUBLE, VelSedimNitOrg DOUBLE, ctteNitrifAmo DOUBLE, ctteDesnitrif DOUBLE,
  CtteRespirFito DOUBLE, VelSedimFito DOUBLE, ctteDegrFosOrg DOUBLE, velSedimFosOrg DOUBLE, radiacMedia DOUBLE, ncVariacRadAtm INT, Fotoperiodo DOUBLE, ncVariacFotop INT, velocViento INT, ncVariacVelocVto INT,
  Isat DOUBLE, Ke DOUBLE, AlfaFit DOUBLE, Kfosf DOUBLE, CodEscenario INT NOT NULL, ctteCrecimFito REAL, PRIMARY KEY (gtCodOrigen, CodEscenario));
CREATE TABLE MC_TAuxCargaContDifusa (codOrigen INT NOT NULL, TipoContam INT NOT NULL, carga DOUBLE, CodEscenario INT NOT NULL, PRIMARY KEY (CodEscenario, codOrigen, TipoContam));
CREATE TABLE MC_TAuxTablas (Id INT NOT NULL PRIMARY KEY, NombreTabla VARCHAR(50), NombreCampo VARCHAR(50), Etiqueta VARCHAR(50), Unidades VARCHAR(50), filtroModNitrogeno BIT, filtroModFito BIT, filtroModOD BIT);
CREATE TABLE MC_Temperatura (gtCodOrigen INT NOT NULL, tempBase DOUBLE, numeroCurva INT, CoefIntercCalor DOUBLE, EpiHipolimnion BIT NOT NULL, CodEscenario INT NOT NULL,
  HSW DOUBLE DEFAULT 125, ncHSW INT DEFAULT 1, Taire DOUBLE DEFAULT 15, ncTaire INT DEFAULT 1, HumRel DOUBLE DEFAULT 60, ncHumRel INT DEFAULT 1, Nub DOUBLE DEFAULT 0.4, ncNub INT DEFAULT 1,
  VelViento DOUBLE DEFAULT 3, ncVelViento INT DEFAULT 1, KeLum DOUBLE DEFAULT 0.3, PRIMARY KEY (gtCodOrigen, EpiHipolimnion, CodEscenario));
CREATE TABLE MCDatosGeneralesContaminantes (IdCont INT NOT NULL, NombreContaminante VARCHAR(100), ValorTectaContaminante DOUBLE, CodEscenario INT NOT NULL, filtroModTemp BIT, filtroModOD BIT, filtroModNitrogeno BIT,
  filtroModFito BIT, PRIMARY KEY (IdCont, CodEscenario));
CREATE TABLE GisCapas (CodEscenario INT NOT NULL, Capa VARCHAR(50) NOT NULL, Shapefile VARCHAR(255), CampoID VARCHAR(50), CampoEtiqueta VARCHAR(50), Grupo VARCHAR(50) NOT NULL, Orden INT NOT NULL, CodTipoMasa INT, Color INT,
  PRIMARY KEY (CodEscenario, Capa));
CREATE TABLE GistoSimGes (CodEscenario INT NOT NULL, Capa VARCHAR(50) NOT NULL, CodElem INT, Coef1 REAL, Coef2 REAL, CampoEtiqueta VARCHAR(255), IdGis VARCHAR(50) NOT NULL, ID INTEGER PRIMARY KEY AUTOINCREMENT,
  UNIQUE (CodEscenario, Capa, IdGis));
CREATE TABLE AcuifAEPozos (CodEscenario INT NOT NULL, CodAcu INT NOT NULL, CODAcElem INT NOT NULL, x REAL NOT NULL, y REAL NOT NULL, valor REAL, PRIMARY KEY (CodEscenario, CodAcu, CODAcElem, x, y));
CREATE TABLE MC_CondInicial (CodEscenario INT NOT NULL, codOrigen INT NOT NULL, TipoContam INT NOT NULL, carga1 DOUBLE, cargaHipo DOUBLE, PRIMARY KEY (CodEscenario, codOrigen, TipoContam));
CREATE TABLE AcuifMatrizdePaso (CodElemento INT NOT NULL, CodEscenario INT NOT NULL, CODAcElem INT NOT NULL, IndiceAutoValor INT NOT NULL, Valor REAL, Indice2 INT NOT NULL,
  PRIMARY KEY (CodElemento, CodEscenario, CODAcElem, IndiceAutoValor, Indice2));
CREATE TABLE TAuxAccElem (CodEscenario INT NOT NULL, CodAcu INT NOT NULL, CODAcElem INT NOT NULL, NOMBRE VARCHAR(40), TipoAE INT, XG INT, YG INT, Lx INT, Ly INT, PRIMARY KEY (CodEscenario, CodAcu, CODAcElem));
CREATE TABLE MC_TAuxArchivos (Id INTEGER PRIMARY KEY AUTOINCREMENT, CodDato INT, CodEscenario INT, Archivo VARCHAR(150), Columna TINYINT, Titulo VARCHAR(50), TipoDato INT);
CREATE TABLE MC_alarmas (CodEscenario INT NOT NULL, CodOrigen INT NOT NULL, nombre VARCHAR(50), codElemMide INT, tipo INT, PRIMARY KEY (CodEscenario, CodOrigen));
CREATE TABLE MC_TAuxUmbralAlarma (CodEscenario INT NOT NULL, CodOrigen INT NOT NULL, TipoContam INT NOT NULL, umbral DOUBLE, PRIMARY KEY (CodEscenario, CodOrigen, TipoContam));
CREATE TABLE TAuxTiposMasasAgua (CodTipoMasa INT NOT NULL PRIMARY KEY, TipoMasa VARCHAR(50));
CREATE TABLE ResulAnual (CodElemento INT NOT NULL, CodEscenario INT NOT NULL, Annio SMALLINT NOT NULL, Valor REAL, TipoDato INT NOT NULL, CodDato INT NOT NULL, PRIMARY KEY (CodElemento, CodEscenario, Annio, TipoDato, CodDato));
CREATE TABLE ResulMensualHistor (CodElemento INT NOT NULL, CodEscenario INT NOT NULL, Annio SMALLINT NOT NULL, Mes INT NOT NULL, Valor REAL, TipoDato INT NOT NULL, CodDato INT NOT NULL,
  PRIMARY KEY (CodElemento, CodEscenario, Annio, Mes, TipoDato, CodDato));
CREATE TABLE ResulMensualMedio (CodElemento INT NOT NULL, CodEscenario INT NOT NULL, Mes INT NOT NULL, Valor REAL, TipoDato INT NOT NULL, CodDato INT NOT NULL, PRIMARY KEY (CodElemento, CodEscenario, Mes, TipoDato, CodDato));
CREATE TABLE ArchivosSimulacion (CodEscenario INT NOT NULL PRIMARY KEY, ArchFis VARCHAR(255), ArchEco VARCHAR(255), ArchEva VARCHAR(255), ArchCost VARCHAR(255), ArchAnu VARCHAR(255), ArchRes VARCHAR(255),
  ArchIGR VARCHAR(255), ArchBal VARCHAR(255), ArchObj VARCHAR(255), MesInicial INT, IndEco INT, IndResul INT, IndGraf INT, IndBal INT, IndObj INT,
  RKArchSimrisk VARCHAR(255) DEFAULT 'simrisk.fis', RKArchGenesis VARCHAR(255) DEFAULT 'genesis.gen', RKArchBDApo VARCHAR(255), RKArchBDVol VARCHAR(255), RKArchBDAcu VARCHAR(255),
  RKMesInicioSimulacion INT, RKAnioInicioSimulacion INT, RKMesesSimulacion INT, RKNumeroSimulaciones INT, RKProbExcedenciaPunteo DOUBLE);
CREATE TABLE MC_ArchivosSimulacion (CodEscenario INT NOT NULL PRIMARY KEY, ArchFCal VARCHAR(255), ArchCoef VARCHAR(255), ArchCondParc VARCHAR(255), ArchEmbParc VARCHAR(255), ArchResultCsv VARCHAR(255),
  IndCondCalibr INT, ArchCondCalibr VARCHAR(255), IndEmbCalibr INT, ArchEmbCalibr VARCHAR(255), ArchErr VARCHAR(255));
CREATE TABLE Escenario (CodEscenario INTEGER PRIMARY KEY AUTOINCREMENT, NomModelo VARCHAR(50), NomEscenario VARCHAR(100), TipoModelo INT, CodNudoFinal INT, ArchTopo VARCHAR(255), PathEscenario VARCHAR(255),
  ArchAport VARCHAR(255) DEFAULT 'simges.apo', ArchResul VARCHAR(255), Agnio1 SMALLINT, NumAgnios SMALLINT, SimulaGescal BIT DEFAULT 0, DatosAportacionesSimGes SMALLINT DEFAULT 3,
  DatosAportacionesGesCal SMALLINT DEFAULT 3, SimulaSimRisk BIT DEFAULT 0, DatosAportacionesOptiGes SMALLINT DEFAULT 2, SimulaOptiges BIT DEFAULT 0, OTTamOpti INT DEFAULT 0, OTNumOpti INT DEFAULT 0,
  OTPerDatosInt INT DEFAULT 0, OTKConducciones INT DEFAULT 20000, OTKDemandas INT DEFAULT 10000, OTKByPass INT DEFAULT 1);
CREATE TABLE Version (BaseDatos REAL, Simges REAL, Gescal REAL, ImportadorDatos REAL DEFAULT 0);
CREATE TABLE TAuxInfoAnex (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, Archivo VARCHAR(255), PRIMARY KEY (CodEscenario, CodElemento));
CREATE TABLE ResulGarantias (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, XFAV1 REAL, XFAV2 REAL, XFAV10 REAL, GARUTAH BIT, XFALL INT, GAR REAL, GARV REAL, XDFMX REAL, XDFMX2 REAL, XFALLPH INT, GARPH REAL,
  XFAUM INT, XFAU10 INT, PRIMARY KEY (CodEscenario, CodElemento));
CREATE TABLE RK_Estadisticas (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, TipoDato INT NOT NULL, Valor DOUBLE NOT NULL, PRIMARY KEY (CodEscenario, CodElemento, TipoDato, Valor));
CREATE TABLE RK_Isop (CodEscenario INT NOT NULL, NGrupo INT NOT NULL, CoefRestr DOUBLE, PRIMARY KEY (CodEscenario, NGrupo));
CREATE TABLE MCTX_Concentraciones (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, IdCont INT NOT NULL, Valor DOUBLE DEFAULT 0, PRIMARY KEY (CodEscenario, CodElemento, IdCont));
CREATE TABLE MCTX_DatosGenerales (CodEscenario INT NOT NULL, idCont INT NOT NULL, Valor DOUBLE DEFAULT 0, NombreContaminante VARCHAR(50), PRIMARY KEY (CodEscenario, idCont));
CREATE TABLE MCTX_SolidosSusp (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, TxVlcSedim DOUBLE DEFAULT 0, TxVlcResusp DOUBLE DEFAULT 0, TxVlcCompac DOUBLE DEFAULT 0, TXDensSedim DOUBLE DEFAULT 0,
  TxPorosSedim DOUBLE DEFAULT 0, TxAltSedim DOUBLE DEFAULT 0, PRIMARY KEY (CodEscenario, CodElemento));
CREATE TABLE MCTX_Toxicos (CodEscenario INT NOT NULL, CodElemento INT NOT NULL, idCont INT NOT NULL, CttDegrColAgua DOUBLE DEFAULT 0, VlcVolatilizacion DOUBLE DEFAULT 0, VlcDifusion DOUBLE DEFAULT 0,
  CttDegrSedimento DOUBLE DEFAULT 0, ConcInicSedimento DOUBLE DEFAULT 0, PRIMARY KEY (CodEscenario, CodElemento, idCont));

create view AportacionHistorica (CodElemento, CodEscenario, Annio, Mes, Valor, NombreMes, TipoDato) as SELECT TAuxMensualHistor.CodElemento, TAuxMensualHistor.CodEscenario, TAuxMensualHistor.Annio, TAuxMensualHistor.Mes, TAuxMensualHistor.Valor, TAuxTipoDato.TipoDato AS NombreMes, TAuxMensualHistor.TipoDato  FROM TAuxMensualHistor INNER JOIN TAuxTipoDato ON TAuxMensualHistor.Mes = TAuxTipoDato.CodTipoDato ;
create view AportacionMedia (CodElemento, CodEscenario, Mes, Valor, NombreMes, TipoDato) as SELECT TAuxMensualMedio.CodElemento, TAuxMensualMedio.CodEscenario, TAuxMensualMedio.Mes, TAuxMensualMedio.Valor, TAuxTipoDato.TipoDato AS NombreMes, TAuxMensualMedio.TipoDato AS TipoDato  FROM TAuxMensualMedio INNER JOIN TAuxTipoDato ON TAuxMensualMedio.Mes = TAuxTipoDato.CodTipoDato;

-- Versiones: base de datos 5.21, SimGes 3.03 y GesCal 2 (los últimos pasos de Data.CompruebaVersion), OptiGes 2.1 en Modelos.
INSERT INTO Version (BaseDatos, Simges, Gescal, ImportadorDatos) VALUES (5.21, 3.03, 2, 0);
INSERT INTO Modelos (CodModelo, NombreCorto, Version) VALUES (1, 'SIMGES', 0), (2, 'OPTIGES', 2.1), (3, 'SIMRISK', 0), (4, 'OPTIRISK', 0), (5, 'MULTIRISK', 0), (6, 'GESCAL', 0);

INSERT INTO TAuxElemTipo (CodElem, Nombre) VALUES (10, 'Nudo'), (11, 'Aguas subterráneas'), (12, 'Embalse'), (20, 'Aportación intermedia'), (21, 'Aguas superficiales'),
  (30, 'Demanda consuntiva'), (40, 'Toma'), (50, 'Conducción tipo 1'), (51, 'Conducción tipo 2'), (52, 'Conducción tipo 3'), (53, 'Conducción tipo 4'), (54, 'Conducción tipo 5'),
  (60, 'Bombeo adicional'), (70, 'Recarga artificial'), (80, 'Central hidroeléctrica'), (90, 'Retorno'), (100, 'Indicador de alarma'),
  (110, 'Acuífero depósito'), (111, 'Acuífero manantial'), (112, 'Acuífero unicelular'), (113, 'Acuífero pluricelular'), (114, 'Acuífero tres niveles'),
  (115, 'Acuífero rectangular homogéneo 1 río'), (116, 'Acuífero rectangular 2 ríos'), (117, 'Acuífero autovalores');

-- Códigos 1 a 12: meses (las vistas unen Mes con CodTipoDato); 1001 a 1009: series de calidad de las aportaciones (1000 + IdCont).
INSERT INTO TAuxTipoDato (CodTipoDato, TipoDato, CodElemTipo, NombreElemTipo) VALUES (1, '01 - Enero', 0, ''), (2, '02 - Febrero', 0, ''), (3, '03 - Marzo', 0, ''), (4, '04 - Abril', 0, ''),
  (5, '05 - Mayo', 0, ''), (6, '06 - Junio', 0, ''), (7, '07 - Julio', 0, ''), (8, '08 - Agosto', 0, ''), (9, '09 - Septiembre', 0, ''), (10, '10 - Octubre', 0, ''),
  (11, '11 - Noviembre', 0, ''), (12, '12 - Diciembre', 0, ''),
  (101, 'Volumen máximo', 12, 'Embalse'), (102, 'Volumen objetivo', 12, 'Embalse'), (103, 'Volumen mínimo', 12, 'Embalse'), (121, 'Tasa de evaporación', 12, 'Embalse'),
  (201, 'Volumen de embalse', 12, 'Embalse'), (202, 'Aportaciones', 20, 'Aportación intermedia'), (208, 'Caudal máximo', 50, 'Conducción tipo 1'), (209, 'Caudal mínimo', 50, 'Conducción tipo 1'),
  (210, 'Punta mensual', 40, 'Toma'), (211, 'Caudal objetivo', 80, 'Central hidroeléctrica'), (212, 'Caudal aforado', 111, 'Acuífero manantial'), (213, 'Recarga', 110, 'Acuífero depósito'),
  (214, 'Demanda mensual', 30, 'Demanda consuntiva'), (215, 'Alfa evaporación', 114, 'Acuífero tres niveles'), (220, 'Coste del tramo', 50, 'Conducción tipo 1'),
  (700, '------ Estadisticas SimRisk --------------', 0, ''), (701, 'Nivel de riesgo en embalse (%)', 0, ''), (702, '% volumen embalse para probabilidades de estado', 0, ''),
  (703, 'Nivel de riesgo en demanda(%)', 0, ''), (704, '% demanda para cálculo riesgo de fallo', 0, ''),
  (1001, 'Temperatura', 20, 'Aportación intermedia'), (1002, 'OD', 20, 'Aportación intermedia'), (1003, 'DBO', 20, 'Aportación intermedia'), (1004, 'Norg', 20, 'Aportación intermedia'),
  (1005, 'NH4', 20, 'Aportación intermedia'), (1006, 'NO3', 20, 'Aportación intermedia'), (1007, 'Fitoplancton', 20, 'Aportación intermedia'), (1008, 'Zooplancton', 20, 'Aportación intermedia'),
  (1009, 'Macrofitas', 20, 'Aportación intermedia');

INSERT INTO TAuxTiposMasasAgua (CodTipoMasa, TipoMasa) VALUES (0, 'Ninguna'), (1, 'Río'), (2, 'Lago'), (3, 'Embalse'), (4, 'Aguas de transición'), (5, 'Aguas costeras'), (6, 'Masa de agua subterránea');

-- Parámetros de MC_OxigenoDisuelto que se editan como lista (DatosCalidad), con el modelo de calidad que los usa.
INSERT INTO MC_TAuxTablas (Id, NombreTabla, NombreCampo, Etiqueta, Unidades, filtroModNitrogeno, filtroModFito, filtroModOD) VALUES
  (1, 'MC_OxigenoDisuelto', 'ctteReairKA', 'Constante de reaireación (Ka)', '1/día', 0, 0, 1),
  (2, 'MC_OxigenoDisuelto', 'ctteDegrMatOrgKd', 'Constante degradación materia orgánica (Kd)', '1/día', 0, 0, 1),
  (3, 'MC_OxigenoDisuelto', 'ctteSedimMatOrgVsd', 'Vel. sedimentación materia orgánica (Vsd)', 'm/día', 0, 0, 1),
  (4, 'MC_OxigenoDisuelto', 'ctteDegrNitOrgKnoa', 'Constante degradación nitrógeno orgánico (Knoa)', '1/día', 1, 0, 0),
  (5, 'MC_OxigenoDisuelto', 'VelSedimNitOrg', 'Vel. sedimentación nitrógeno orgánico', 'm/día', 1, 0, 0),
  (6, 'MC_OxigenoDisuelto', 'ctteNitrifAmo', 'Constante nitrificación amonio', '1/día', 1, 0, 0),
  (7, 'MC_OxigenoDisuelto', 'ctteDesnitrif', 'Constante desnitrificación', '1/día', 1, 0, 0),
  (8, 'MC_OxigenoDisuelto', 'CtteRespirFito', 'Constante respiración fitoplancton', '1/día', 0, 1, 0),
  (9, 'MC_OxigenoDisuelto', 'VelSedimFito', 'Vel. sedimentación fitoplancton', 'm/día', 0, 1, 0),
  (10, 'MC_OxigenoDisuelto', 'ctteDegrFosOrg', 'Constante degradación fósforo orgánico', '1/día', 0, 1, 0),
  (11, 'MC_OxigenoDisuelto', 'velSedimFosOrg', 'Vel. sedimentación fósforo orgánico', 'm/día', 0, 1, 0),
  (12, 'MC_OxigenoDisuelto', 'radiacMedia', 'Radiación media', 'W/m2', 0, 1, 0),
  (13, 'MC_OxigenoDisuelto', 'Fotoperiodo', 'Fotoperiodo', 'fracción del día', 0, 1, 0),
  (14, 'MC_OxigenoDisuelto', 'velocViento', 'Velocidad del viento', 'm/s', 0, 0, 1),
  (15, 'MC_OxigenoDisuelto', 'Isat', 'Intensidad de saturación de luz', 'W/m2', 0, 1, 0),
  (16, 'MC_OxigenoDisuelto', 'Ke', 'Coef. base de atenuación de la luz', '1/m', 0, 1, 0),
  (17, 'MC_OxigenoDisuelto', 'AlfaFit', 'Coef. adicional de atenuación de la luz', '1/m', 0, 1, 0),
  (18, 'MC_OxigenoDisuelto', 'Kfosf', 'Constante degradación fósforo inorgánico', '1/día', 0, 1, 0),
  (19, 'MC_OxigenoDisuelto', 'ctteCrecimFito', 'Constante crecimiento fitoplancton', '1/día', 0, 1, 0);

-- Escenario 0: plantilla que NuevoEscenario copia a cada escenario nuevo (nombres de archivos, datos generales de calidad,
-- contaminantes reservados 1 a 9, sólidos en suspensión como primer tóxico y la curva de modulación 1, constante, a la que
-- apuntan los valores por defecto).
INSERT INTO ArchivosSimulacion (CodEscenario, ArchFis, ArchEco, ArchEva, ArchCost, ArchAnu, ArchRes, ArchIGR, ArchBal, ArchObj, MesInicial, IndEco, IndResul, IndGraf, IndBal, IndObj,
  RKArchSimrisk, RKArchGenesis) VALUES (0, 'simges.fis', 'simges.eco', 'simges.eva', 'simges.cos', 'simges.anu', 'simges.res', 'simges.igr', 'simges.bal', 'simges.obj', 1, 1, 1, 0, 0, 0,
  'simrisk.fis', 'genesis.gen');
INSERT INTO MC_DatosGenerales (CodEscenario, Titulo1, Titulo2, ModTemper, ModContArbitrarios, ModOD, ModNitrogeno, ModFito, ArchAport, ArchResul, MetodoTemp, NumToxicos)
  VALUES (0, 'Título', '', 0, 0, 0, 0, 0, 'gescal.apo', 'gescal.res', 0, 0);
INSERT INTO MC_ArchivosSimulacion (CodEscenario, ArchFCal, ArchCoef, ArchCondParc, ArchEmbParc, ArchResultCsv, IndCondCalibr, ArchCondCalibr, IndEmbCalibr, ArchEmbCalibr, ArchErr)
  VALUES (0, 'gescal.dat', 'Coeftes.cal', 'gescal.cpa', 'gescal.epa', 'gescal.csv', 0, 'gescal.cca', 0, 'gescal.eca', 'gescal.err');
INSERT INTO MCDatosGeneralesContaminantes (IdCont, NombreContaminante, ValorTectaContaminante, CodEscenario, filtroModTemp, filtroModOD, filtroModNitrogeno, filtroModFito) VALUES
  (1, 'Temperatura', 0, 0, 1, 0, 0, 0), (2, 'OD', 0, 0, 0, 1, 0, 0), (3, 'DBO', 0, 0, 0, 1, 0, 0), (4, 'Norg', 0, 0, 0, 0, 1, 0), (5, 'NH4', 0, 0, 0, 0, 1, 0),
  (6, 'NO3', 0, 0, 0, 0, 1, 0), (7, 'Fitoplancton', 0, 0, 0, 0, 0, 1), (8, 'Zooplancton', 0, 0, 0, 0, 0, 1), (9, 'Macrofitas', 0, 0, 0, 0, 0, 1);
INSERT INTO MC_curvasModulacion (id, NomCurva, oct, nov, dic, ene, feb, mar, abr, may, jun, jul, ago, sep, CodEscenario) VALUES (1, 'Constante', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 0);
INSERT INTO MCTX_DatosGenerales (CodEscenario, idCont, Valor, NombreContaminante) VALUES (0, 1, 0, 'Sólidos en suspensión');
