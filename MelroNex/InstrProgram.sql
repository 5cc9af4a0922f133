-- Schema and seed of the configuration database (SQLite). The Jet stand-in (stubs/OleDb) makes a
-- database file from this script when the Data Source it is asked to open does not exist yet:
-- InstrProgram.cfg, and InstrSetup.dll, the reference copy the upgrade steps copy tables from.
-- Tables and columns follow the typed DataSet (InstrProgramDataSet). Deleting a plant removes its
-- groups and CInfoGruppo rows; deleting a group removes the rows of every per-group table.
PRAGMA foreign_keys = ON;
BEGIN;

CREATE TABLE CompatibilityControl (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    m_VersionMyDB INTEGER,
    m_ValidVersionSW INTEGER,
    m_Reserved1 VARCHAR(50),
    m_Reserved2 INTEGER,
    m_Reserved3 BIT,
    m_Reserved4 SMALLINT
);
CREATE TABLE CListaImpianti (
    IDImpianto INTEGER PRIMARY KEY AUTOINCREMENT,
    m_NomeImpianto VARCHAR(50),
    m_TipoImpianto SMALLINT,
    Valore INTEGER
);
CREATE TABLE CGruppoMaster (
    IDGruppo INTEGER PRIMARY KEY AUTOINCREMENT,
    IDImpianto INTEGER REFERENCES CListaImpianti (IDImpianto) ON DELETE CASCADE,
    m_NomeGruppo VARCHAR(50), m_Modulo01 SMALLINT, m_Modulo02 SMALLINT, m_Modulo03 SMALLINT, m_Modulo04 SMALLINT, m_Modulo05 SMALLINT,
    m_Modulo06 SMALLINT, m_Modulo07 SMALLINT, m_Modulo08 SMALLINT, m_Modulo09 SMALLINT, m_Modulo10 SMALLINT, m_Modulo11 SMALLINT,
    m_Modulo12 SMALLINT, m_Modulo13 SMALLINT, m_Modulo14 SMALLINT, m_Modulo15 SMALLINT, m_TipoImpianto SMALLINT, m_TipoComunicazione SMALLINT,
    m_NetworkAdd SMALLINT, m_NextNetworkAdd SMALLINT, m_StartNetworkAdd SMALLINT, m_TelephoneNumber VARCHAR(20)
);
CREATE TABLE CInfoGruppo (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDImpianto INTEGER REFERENCES CListaImpianti (IDImpianto) ON DELETE CASCADE,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_DataCreazione VARCHAR(10),
    m_DataVariazione VARCHAR(10),
    m_DownloadToVMU BIT,
    m_Reserved1 VARCHAR(50),
    m_Reserved2 VARCHAR(50),
    m_Reserved3 INTEGER,
    m_Reserved4 INTEGER,
    m_Reserved5 INTEGER
);
CREATE TABLE CResetCmd (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ListResetCmd INTEGER
);
CREATE TABLE CLinkAlarm (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_TypeDigOut_00_00 SMALLINT, m_TotalLinkAlarm_00_00 SMALLINT, m_TotalLinkError_00_00 SMALLINT, m_TypeDigOut_00_01 SMALLINT, m_TotalLinkAlarm_00_01 SMALLINT, m_TotalLinkError_00_01 SMALLINT,
    m_TypeDigOut_01_00 SMALLINT, m_TotalLinkAlarm_01_00 SMALLINT, m_TotalLinkError_01_00 SMALLINT, m_TypeDigOut_01_01 SMALLINT, m_TotalLinkAlarm_01_01 SMALLINT, m_TotalLinkError_01_01 SMALLINT,
    m_TypeDigOut_02_00 SMALLINT, m_TotalLinkAlarm_02_00 SMALLINT, m_TotalLinkError_02_00 SMALLINT, m_TypeDigOut_02_01 SMALLINT, m_TotalLinkAlarm_02_01 SMALLINT, m_TotalLinkError_02_01 SMALLINT,
    m_TypeDigOut_03_00 SMALLINT, m_TotalLinkAlarm_03_00 SMALLINT, m_TotalLinkError_03_00 SMALLINT, m_TypeDigOut_03_01 SMALLINT, m_TotalLinkAlarm_03_01 SMALLINT, m_TotalLinkError_03_01 SMALLINT,
    m_TypeDigOut_04_00 SMALLINT, m_TotalLinkAlarm_04_00 SMALLINT, m_TotalLinkError_04_00 SMALLINT, m_TypeDigOut_04_01 SMALLINT, m_TotalLinkAlarm_04_01 SMALLINT, m_TotalLinkError_04_01 SMALLINT,
    m_TypeDigOut_05_00 SMALLINT, m_TotalLinkAlarm_05_00 SMALLINT, m_TotalLinkError_05_00 SMALLINT, m_TypeDigOut_05_01 SMALLINT, m_TotalLinkAlarm_05_01 SMALLINT, m_TotalLinkError_05_01 SMALLINT,
    m_TypeDigOut_06_00 SMALLINT, m_TotalLinkAlarm_06_00 SMALLINT, m_TotalLinkError_06_00 SMALLINT, m_TypeDigOut_06_01 SMALLINT, m_TotalLinkAlarm_06_01 SMALLINT, m_TotalLinkError_06_01 SMALLINT,
    m_TypeDigOut_07_00 SMALLINT, m_TotalLinkAlarm_07_00 SMALLINT, m_TotalLinkError_07_00 SMALLINT, m_TypeDigOut_07_01 SMALLINT, m_TotalLinkAlarm_07_01 SMALLINT, m_TotalLinkError_07_01 SMALLINT,
    m_TypeDigOut_08_00 SMALLINT, m_TotalLinkAlarm_08_00 SMALLINT, m_TotalLinkError_08_00 SMALLINT, m_TypeDigOut_08_01 SMALLINT, m_TotalLinkAlarm_08_01 SMALLINT, m_TotalLinkError_08_01 SMALLINT,
    m_TypeDigOut_09_00 SMALLINT, m_TotalLinkAlarm_09_00 SMALLINT, m_TotalLinkError_09_00 SMALLINT, m_TypeDigOut_09_01 SMALLINT, m_TotalLinkAlarm_09_01 SMALLINT, m_TotalLinkError_09_01 SMALLINT,
    m_TypeDigOut_10_00 SMALLINT, m_TotalLinkAlarm_10_00 SMALLINT, m_TotalLinkError_10_00 SMALLINT, m_TypeDigOut_10_01 SMALLINT, m_TotalLinkAlarm_10_01 SMALLINT, m_TotalLinkError_10_01 SMALLINT,
    m_TypeDigOut_11_00 SMALLINT, m_TotalLinkAlarm_11_00 SMALLINT, m_TotalLinkError_11_00 SMALLINT, m_TypeDigOut_11_01 SMALLINT, m_TotalLinkAlarm_11_01 SMALLINT, m_TotalLinkError_11_01 SMALLINT,
    m_TypeDigOut_12_00 SMALLINT, m_TotalLinkAlarm_12_00 SMALLINT, m_TotalLinkError_12_00 SMALLINT, m_TypeDigOut_12_01 SMALLINT, m_TotalLinkAlarm_12_01 SMALLINT, m_TotalLinkError_12_01 SMALLINT,
    m_TypeDigOut_13_00 SMALLINT, m_TotalLinkAlarm_13_00 SMALLINT, m_TotalLinkError_13_00 SMALLINT, m_TypeDigOut_13_01 SMALLINT, m_TotalLinkAlarm_13_01 SMALLINT, m_TotalLinkError_13_01 SMALLINT,
    m_TypeDigOut_14_00 SMALLINT, m_TotalLinkAlarm_14_00 SMALLINT, m_TotalLinkError_14_00 SMALLINT, m_TypeDigOut_14_01 SMALLINT, m_TotalLinkAlarm_14_01 SMALLINT, m_TotalLinkError_14_01 SMALLINT
);
CREATE TABLE CVmuMAlarmEfficiency (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_DigitalInputPrescaler SMALLINT,
    m_AlarmLink SMALLINT,
    m_SetPoint1 SMALLINT,
    m_SetPoint2 SMALLINT,
    m_Delay SMALLINT
);
CREATE TABLE CVmuMMainParameter (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_DataOra SMALLINT, m_DayLightSaving SMALLINT, m_DataLogEnable SMALLINT, m_DataLogTimeInt SMALLINT, m_Reserved SMALLINT, m_DCACEfficiencyEnable SMALLINT,
    m_SourceACEnergy SMALLINT, m_DigitalInputPrescaler SMALLINT, m_EnergyCounterInstr SMALLINT, m_PVEfficiencyEnable SMALLINT, m_PVEfficiencyCalcType SMALLINT, m_StringControlFunction SMALLINT,
    m_Password SMALLINT, m_BaudRate SMALLINT, m_UnitaIngFormat SMALLINT, m_ClockFormat SMALLINT, m_MonthSolarToLegal SMALLINT, m_SundaySolarToLegal SMALLINT,
    m_HourSolarToLegal SMALLINT, m_MonthLegalToSolar SMALLINT, m_SundayLegalToSolar SMALLINT, m_HourLegalToSolar SMALLINT, m_AlarmLinkModuleError SMALLINT
);
CREATE TABLE CVmuMPVParameter (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_PVMaximumPower SMALLINT,
    m_PVPRef SMALLINT,
    m_PVTotalArea SMALLINT,
    m_PVPowerTempCoeff SMALLINT,
    m_PVNominalWorkCellTemp SMALLINT,
    m_PVOtherPowerLoss SMALLINT,
    m_StringControlWindowAlarm SMALLINT,
    m_DCACEfficiencyAlarmLink SMALLINT,
    m_SetPoint1 SMALLINT,
    m_SetPoint2 SMALLINT,
    m_Delay SMALLINT
);
CREATE TABLE CVmuMSMSModem (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_Lingua SMALLINT,
    m_GlobalEnableSMS SMALLINT,
    m_ControlloSMS00 SMALLINT,
    m_ControlloSMS01 SMALLINT,
    m_ControlloSMS02 SMALLINT,
    m_ControlloSMS03 SMALLINT,
    m_ControlloSMS04 SMALLINT,
    m_SMSNumber00 VARCHAR(15),
    m_SMSNumber01 VARCHAR(15),
    m_SMSNumber02 VARCHAR(15),
    m_SMSNumber03 VARCHAR(15),
    m_SMSNumber04 VARCHAR(15)
);
CREATE TABLE CVmuMTempParameter (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ProbeTempType SMALLINT,
    m_Ch1AlarmLink SMALLINT,
    m_Ch1SetPoint1 SMALLINT,
    m_Ch1SetPoint2 SMALLINT,
    m_Ch1Delay SMALLINT,
    m_Ch2AlarmLink SMALLINT,
    m_Ch2SetPoint1 SMALLINT,
    m_Ch2SetPoint2 SMALLINT,
    m_Ch2Delay SMALLINT
);
CREATE TABLE CVmuModulo01 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo02 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo03 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo04 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo05 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo06 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo07 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo08 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo09 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo10 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo11 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo12 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo13 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo14 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CVmuModulo15 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_ModuloPos SMALLINT, m_ModuleType SMALLINT, m_Base00 SMALLINT, m_Base01 SMALLINT, m_Base02 SMALLINT, m_Base03 SMALLINT,
    m_Base04 SMALLINT, m_Base05 SMALLINT, m_Base06 SMALLINT, m_Base07 SMALLINT, m_Base08 SMALLINT, m_Base09 SMALLINT,
    m_Base0A SMALLINT, m_Base0B SMALLINT, m_Base0C SMALLINT, m_Base0D SMALLINT, m_Base0E SMALLINT, m_Base0F SMALLINT,
    m_Base10 SMALLINT, m_Base11 SMALLINT, m_Base12 SMALLINT, m_Base13 SMALLINT, m_Base14 SMALLINT, m_Base15 SMALLINT,
    m_Base16 SMALLINT, m_Base17 SMALLINT, m_Base18 SMALLINT, m_Base19 SMALLINT, m_Base1A SMALLINT, m_Base1B SMALLINT,
    m_Base1C SMALLINT, m_Base1D SMALLINT, m_Base1E SMALLINT, m_Base1F SMALLINT
);
CREATE TABLE CFuseDatiInput (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_Impp REAL, m_Isc_stc REAL, m_CalcutateIr BIT, m_Imod_reverse REAL, m_Voc REAL, m_Vmpp REAL,
    m_Alfa_Isc REAL, m_Beta_Voc REAL, m_Tmax_cell REAL, m_N_Pannelli_Serie INTEGER, m_N_Stringhe INTEGER, m_Tamb_ext_max REAL,
    m_Tmin_mod REAL, m_Irr REAL, m_TBox_max REAL, m_UnitaIngFormat INTEGER, m_Reserved01 REAL, m_Reserved02 REAL,
    m_Reserved03 INTEGER, m_Reserved04 INTEGER, m_Reserved05 SMALLINT, m_Reserved06 SMALLINT, m_Reserved07 VARCHAR(50)
);
CREATE TABLE CFusibileGruppo (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDGruppo INTEGER REFERENCES CGruppoMaster (IDGruppo) ON DELETE CASCADE,
    m_FindTestFuseType INTEGER, m_IDFuse INTEGER, m_DenominazioneFuse VARCHAR(50), m_In_Chosen REAL, m_PW100 REAL, m_PWImpp REAL,
    m_Kth REAL, m_In_calc REAL, m_Upmin REAL, m_Check00 INTEGER, m_Check01 INTEGER, m_Check02 INTEGER,
    m_Check03 INTEGER, m_Check04 INTEGER, m_Check05 INTEGER, m_PWImppCustomFuse REAL, m_KthCustomFuse REAL, m_In_Chosen_CustomFuse REAL,
    m_UpminCustomFuse REAL, m_Reserved01 REAL, m_Reserved02 REAL, m_Reserved03 INTEGER, m_Reserved04 INTEGER, m_Reserved05 SMALLINT,
    m_Reserved06 SMALLINT, m_Reserved07 VARCHAR(50)
);
CREATE TABLE ProduttoriFusibili (
    IDProduttoreFuse INTEGER PRIMARY KEY AUTOINCREMENT,
    NomeProduttore VARCHAR(50),
    m_Reserved1 VARCHAR(50),
    m_Reserved2 INTEGER,
    m_Reserved3 INTEGER,
    m_Reserved4 INTEGER
);
CREATE TABLE CodiceInfoFusibili (
    IDFuse INTEGER PRIMARY KEY AUTOINCREMENT,
    IDProduttoreFuse INTEGER REFERENCES ProduttoriFusibili (IDProduttoreFuse) ON DELETE CASCADE,
    m_FuseCode VARCHAR(50), m_Upmin REAL, m_In_Chosen REAL, m_WattLossDichiarati70x100InChosen REAL, m_WattLossDichiarati80x100InChosen REAL, m_WattLossDichiarati100x100InChosen REAL,
    m_WattLossMisurati70x100InChosen REAL, m_WattLossMisurati80x100InChosen REAL, m_WattLossMisurati100x100InChosen REAL, m_SelezioneModoCalcolo INTEGER, m_A2 REAL, m_Kzs REAL,
    m_A1_45_Gradi REAL, m_KA1_45_Gradi REAL, m_Krev REAL, m_Kuoc REAL, m_Reserved1 VARCHAR(50), m_Reserved2 INTEGER,
    m_Reserved3 INTEGER, m_Reserved4 INTEGER
);
CREATE TABLE CoeffDerating (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    IDFuse INTEGER REFERENCES CodiceInfoFusibili (IDFuse) ON DELETE CASCADE,
    Kth REAL,
    Tfuse_CalcolataFrom REAL,
    Tfuse_CalcolataTo REAL
);

-- Read-only list of plants (ListaImpiantiDataTable).
CREATE VIEW ListaImpianti AS SELECT m_NomeImpianto, IDImpianto, m_TipoImpianto FROM CListaImpianti;

-- The database is at the current version: no upgrade step runs on start.
INSERT INTO CompatibilityControl (m_VersionMyDB, m_ValidVersionSW) VALUES (10001, 20008);

-- Fuse catalogue: gPV 10x38 fuses for 1000 V DC strings.
INSERT INTO ProduttoriFusibili (IDProduttoreFuse, NomeProduttore) VALUES
    (1, 'Fusibili Alfa'),
    (2, 'Beta Fuse'),
    (3, 'Gamma Protezioni');

INSERT INTO CodiceInfoFusibili (IDFuse, IDProduttoreFuse, m_FuseCode, m_Upmin, m_In_Chosen,
    m_WattLossDichiarati70x100InChosen, m_WattLossDichiarati80x100InChosen, m_WattLossDichiarati100x100InChosen,
    m_WattLossMisurati70x100InChosen, m_WattLossMisurati80x100InChosen, m_WattLossMisurati100x100InChosen,
    m_SelezioneModoCalcolo, m_A2, m_Kzs, m_A1_45_Gradi, m_KA1_45_Gradi, m_Krev, m_Kuoc) VALUES
    (1, 1, 'AF10PV1000', 1000, 10, 0.9, 1.2, 1.8, 0.85, 1.1, 1.7, 0, 1.0, 0.9, 1.0, 1.4, 1.35, 1.2),
    (2, 1, 'AF12PV1000', 1000, 12, 1.0, 1.3, 2.0, 0.95, 1.25, 1.9, 0, 1.0, 0.9, 1.0, 1.4, 1.35, 1.2),
    (3, 1, 'AF16PV1000', 1000, 16, 1.25, 1.6, 2.5, 1.2, 1.55, 2.4, 0, 1.0, 0.9, 1.0, 1.4, 1.35, 1.2),
    (4, 2, 'BF-10-1000DC', 1000, 10, 0.85, 1.15, 1.7, 0.8, 1.1, 1.65, 1, 0.95, 0.9, 1.0, 1.25, 1.35, 1.2),
    (5, 2, 'BF-15-1000DC', 1000, 15, 1.2, 1.55, 2.4, 1.15, 1.5, 2.3, 1, 0.95, 0.9, 1.0, 1.25, 1.35, 1.2),
    (6, 2, 'BF-20-1000DC', 1000, 20, 1.6, 2.1, 3.2, 1.5, 2.0, 3.1, 1, 0.95, 0.9, 1.0, 1.25, 1.35, 1.2),
    (7, 3, 'GP 12A 1000V', 1000, 12, 1.05, 1.35, 2.1, 1.0, 1.3, 2.0, 0, 1.0, 0.85, 1.0, 1.4, 1.35, 1.2),
    (8, 3, 'GP 16A 1000V', 1000, 16, 1.3, 1.7, 2.6, 1.25, 1.6, 2.5, 0, 1.0, 0.85, 1.0, 1.4, 1.35, 1.2);

-- Derating bands (Kth for a fuse temperature from..to, in degrees C), one set per fuse.
INSERT INTO CoeffDerating (IDFuse, Tfuse_CalcolataFrom, Tfuse_CalcolataTo, Kth)
    WITH Bande (IDProduttoreFuse, T1, T2, K) AS (VALUES
        (1, 0, 40, 1.0), (1, 40, 50, 0.92), (1, 50, 60, 0.87), (1, 60, 70, 0.82), (1, 70, 80, 0.76), (1, 80, 200, 0.69),
        (2, 0, 40, 1.0), (2, 40, 50, 0.94), (2, 50, 60, 0.88), (2, 60, 70, 0.83), (2, 70, 80, 0.77), (2, 80, 200, 0.7),
        (3, 0, 45, 1.0), (3, 45, 55, 0.9), (3, 55, 65, 0.85), (3, 65, 75, 0.8), (3, 75, 85, 0.74), (3, 85, 200, 0.66))
    SELECT f.IDFuse, b.T1, b.T2, b.K FROM CodiceInfoFusibili f JOIN Bande b ON b.IDProduttoreFuse = f.IDProduttoreFuse
    ORDER BY f.IDFuse, b.T1;

COMMIT;
