-- GESTIONE_COMMESSE database schema (SQL Server, T-SQL): one table for each of the 25 TableAdapters
-- of GESTIONE_COMMESSEDataSet, with the columns, types and keys that those adapters read and write.

CREATE TABLE [dbo].[Carat_Elenco] (
    [Id_Car_Ele] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Caratteristica] VARCHAR(20) NULL,
    [Valore_Caratter] VARCHAR(50) NULL,
    [id_Comm_Tec] INT NOT NULL
);
GO

CREATE TABLE [dbo].[CLIENTI] (
    [ID_Ditta] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Ditta] VARCHAR(40) NOT NULL,
    [Indirizzo_1] VARCHAR(40) NULL,
    [Indirizzo_2] VARCHAR(40) NULL,
    [CAP] VARCHAR(5) NULL,
    [CITTA] VARCHAR(20) NULL,
    [PROVINCIA] VARCHAR(2) NULL,
    [Telefono] VARCHAR(50) NULL,
    [Mail] VARCHAR(50) NULL,
    [CartellaBase] VARCHAR(150) NULL
);
GO

CREATE TABLE [dbo].[Commesse_Beltaren] (
    [ID_Commessa] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sigla_Commessa_Beltaren] VARCHAR(10) NOT NULL,
    [Sigla_Commessa_Cliente] VARCHAR(50) NOT NULL,
    [ID_CLiente] INT NOT NULL,
    [Data_Acquisizione] DATE NULL,
    [Tipo] INT NULL,
    [Capo_Commessa] INT NOT NULL,
    [Capo_Comm_Aggiunto] INT NULL,
    [Capo_Squadra] INT NULL,
    [Capo_Squadra_Aggiunto] INT NULL,
    [Ore_Preventivate] INT NULL,
    [importo_Base_Ordine_Cliente] MONEY NULL,
    [num_Ordine] VARCHAR(30) NULL,
    [inizio_lavori] DATE NULL,
    [fine_lavori] DATE NULL,
    [Strut_Creata] BIT NULL,
    [Aperta] BIT NULL,
    [Sede] INT NOT NULL,
    [Riferimento1] INT NULL,
    [Qualifica1] INT NULL,
    [Riferimento2] INT NULL,
    [Qualifica2] INT NULL,
    [Riferimento3] INT NULL,
    [Qualifica3] INT NULL,
    [Riferimento4] INT NULL,
    [Qualifica4] INT NULL,
    [Anno] INT NULL,
    [Cartella_Anno] BIT NULL,
    [Posizionamento] VARCHAR(MAX) NOT NULL,
    [Note] VARCHAR(MAX) NULL,
    [Priorità] INT NULL,
    [UbicazMag] VARCHAR(30) NULL
);
GO

CREATE TABLE [dbo].[Contatti] (
    [ID_Contatto] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nome] VARCHAR(30) NOT NULL,
    [Cognome] VARCHAR(30) NOT NULL,
    [Telefono] VARCHAR(30) NULL,
    [Fax] VARCHAR(30) NULL,
    [email] VARCHAR(40) NULL,
    [Azienda] INT NULL,
    [Cellulare] VARCHAR(30) NULL,
    [SiglaCT] VARCHAR(10) NULL,
    [QualSic] BIT NULL
);
GO

CREATE TABLE [dbo].[CorsiInterni] (
    [idCorsoInterno] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Data] DATE NULL,
    [Argomenti] VARCHAR(MAX) NULL,
    [idSito] INT NULL,
    [ValutazioneVerbale] BIT NULL,
    [File] VARCHAR(MAX) NULL,
    [id_Acap] INT NULL,
    [Tipo] VARCHAR(3) NULL,
    [id_Relat] INT NULL,
    [OraIni] VARCHAR(10) NULL,
    [OraFine] VARCHAR(10) NULL,
    [DocDistr] VARCHAR(MAX) NULL,
    [Esito] BIT NULL,
    [idComp] INT NULL,
    [FileW] VARCHAR(MAX) NULL
);
GO

CREATE TABLE [dbo].[CorsiInterniRel] (
    [idCorsIntRelaz] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idDip] INT NOT NULL,
    [idCorsInt] INT NOT NULL
);
GO

CREATE TABLE [dbo].[Costi_Standard] (
    [ID_Costo] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nome] VARCHAR(50) NOT NULL,
    [Ricarica_Fornitura] DECIMAL(6,3) NULL,
    [Costo_Manodopera] MONEY NULL,
    [Ricarica_Manodopera] DECIMAL(6,3) NULL,
    [Venduto_Manodopera] MONEY NULL
);
GO

CREATE TABLE [dbo].[DIPENDENTI] (
    [ID_Dipendente] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nome] VARCHAR(30) NULL,
    [Cognome] VARCHAR(30) NOT NULL,
    [Telefono] VARCHAR(30) NULL,
    [email] VARCHAR(50) NULL,
    [Sigla] VARCHAR(2) NULL,
    [Foto] VARBINARY(MAX) NULL,
    [Contatto_Ext_Default] INT NULL,
    [Ditta] INT NULL,
    [SiglaBusinnes] VARCHAR(30) NULL,
    [Visualizza] BIT NULL,
    [Profilo] VARCHAR(MAX) NULL,
    [Qual] BIT NULL,
    [idCant] INT NULL,
    [Sospeso] BIT NULL,
    [Note] VARCHAR(150) NULL
);
GO

CREATE TABLE [dbo].[Ditte] (
    [ID_Ditta] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nome_Ditta] VARCHAR(50) NOT NULL,
    [Indirizzo_A] VARCHAR(50) NOT NULL,
    [Indirizzo_B] VARCHAR(50) NULL,
    [CAP] VARCHAR(5) NULL,
    [Citta] VARCHAR(50) NULL,
    [Provincia] VARCHAR(50) NULL,
    [Telefono] VARCHAR(50) NULL,
    [Mail] VARCHAR(50) NULL,
    [FinTec] BIT NOT NULL,
    [Colore] VARCHAR(10) NULL
);
GO

CREATE TABLE [dbo].[FatFam] (
    [idFat] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idFam] INT NULL,
    [Fat] DECIMAL(5,2) NOT NULL,
    [Descr] VARCHAR(50) NOT NULL,
    [Tipo] VARCHAR(1) NULL
);
GO

CREATE TABLE [dbo].[GanttRel] (
    [id_Rel] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_Task_P] INT NOT NULL,
    [id_Task_C] INT NOT NULL,
    [TipoRel] VARCHAR(2) NOT NULL,
    [id_Comm] INT NOT NULL
);
GO

CREATE TABLE [dbo].[PrioritàElenchi] (
    [idPRioritaElen] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idCommPrio] INT NOT NULL,
    [VocePrio] VARCHAR(50) NOT NULL,
    [NotePrio] VARCHAR(70) NULL,
    [LivelloPrio] INT NOT NULL,
    [ColorePrio] INT NULL
);
GO

CREATE TABLE [dbo].[Qual_NonConfor] (
    [id_NC] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Tipo] VARCHAR(3) NOT NULL,
    [id_Comm] INT NULL,
    [idSito] INT NULL,
    [ParA_data] DATE NULL,
    [ParA_Numero] INT NULL,
    [ParA_Riferimenti] VARCHAR(200) NULL,
    [ParA_idCliente] INT NULL,
    [ParA_Ordine] VARCHAR(50) NULL,
    [ParA_idFornitore] INT NULL,
    [ParA_PCQn] INT NULL,
    [ParA_Fase] VARCHAR(20) NULL,
    [ParA_Prodotto] VARCHAR(500) NULL,
    [ParA_DescrNC] VARCHAR(MAX) NULL,
    [ParA_Imputazione] BIT NULL,
    [ParA_Causa] VARCHAR(MAX) NULL,
    [ParA_CapCom_Prep] INT NULL,
    [ParA_id_CapoComm] INT NULL,
    [ParA_Id_Cat] INT NULL,
    [ParA_id_Prep] INT NULL,
    [ParB_Azioni] VARCHAR(MAX) NULL,
    [ParB_Usare] BIT NULL,
    [ParB_Ripar] BIT NULL,
    [ParB_Rest] BIT NULL,
    [ParB_Scar] BIT NULL,
    [ParB_Data] DATE NULL,
    [ParB_DataAtt] DATE NULL,
    [PartC_Ent_Appr] BIT NULL,
    [PartC_Ent_Comm] BIT NULL,
    [PartC_Ent_Resp] BIT NULL,
    [PartC_Comm] VARCHAR(MAX) NULL,
    [PartC_Data] DATE NULL,
    [PartC_Ent_Ente_Cli] INT NULL,
    [PartC_Ent_idCliente] INT NULL,
    [PartC_Ent_idEnte] INT NULL,
    [PartD_Verific] VARCHAR(MAX) NULL,
    [PartD_Esit] BIT NULL,
    [PartD_Note] VARCHAR(500) NULL,
    [PartD_Ore] DECIMAL(6,1) NULL,
    [PartD_EurOra] DECIMAL(4,1) NULL,
    [PartD_Mater] MONEY NULL,
    [PartD_Costo] MONEY NULL,
    [PartD_Chius] DATE NULL,
    [PartD_CapCom_Prep] INT NULL,
    [PartD_id_CapoComm] INT NULL,
    [PartD_id_Prep] INT NULL,
    [SistGest] INT NULL,
    [Tec] BIT NULL,
    [Elc] BIT NULL,
    [Elec] BIT NULL,
    [anno] INT NULL
);
GO

CREATE TABLE [dbo].[Qual_Safe_Talk] (
    [idQS_Talk] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sito] NVARCHAR(20) NULL,
    [Origine] NVARCHAR(50) NULL,
    [N_Orig] NVARCHAR(10) NULL,
    [Data_Orig] DATE NULL,
    [Cod_Causa] NVARCHAR(10) NULL,
    [Argom] NVARCHAR(1) NOT NULL,
    [Data] DATE NULL,
    [Num] NVARCHAR(10) NULL,
    [Descrizione] NVARCHAR(250) NULL,
    [FileQS] NVARCHAR(MAX) NULL,
    [FileOrig] NVARCHAR(MAX) NULL
);
GO

CREATE TABLE [dbo].[Reclami] (
    [idRecl] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Num] INT NOT NULL,
    [Data] DATE NOT NULL,
    [idCliente] INT NULL,
    [RifCliente] VARCHAR(250) NULL,
    [idComTec] INT NULL,
    [Descr] VARCHAR(MAX) NULL,
    [An_Rec] VARCHAR(MAX) NULL,
    [Accet] BIT NULL,
    [Imp_Tec] BIT NULL,
    [Proces] VARCHAR(50) NULL,
    [id_Forn] INT NULL,
    [Trat_Rec] VARCHAR(MAX) NULL,
    [id_CapoCom] INT NULL,
    [Verif] VARCHAR(MAX) NULL,
    [RipVer] BIT NOT NULL,
    [Data_RV_T] DATE NULL,
    [Note] VARCHAR(MAX) NULL,
    [Ore] DECIMAL(6,1) NULL,
    [EurOra] DECIMAL(4,1) NULL,
    [Mater] MONEY NULL,
    [Costo] MONEY NULL,
    [anno] INT NULL
);
GO

CREATE TABLE [dbo].[Sedi] (
    [ID_Sede] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Indirizzo] VARCHAR(50) NOT NULL,
    [CAP] VARCHAR(5) NULL,
    [Citta] VARCHAR(50) NOT NULL,
    [Provincia] VARCHAR(2) NOT NULL,
    [Telefono] VARCHAR(30) NOT NULL,
    [Fax] VARCHAR(30) NOT NULL,
    [idMagBusinnes] INT NULL,
    [Sito] BIT NULL,
    [Descr] VARCHAR(50) NULL
);
GO

CREATE TABLE [dbo].[SigleCommCli] (
    [id_SiglaComm] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ComBeltaren] INT NOT NULL,
    [SiglaCliente] VARCHAR(25) NOT NULL,
    [DataSP] DATE NULL,
    [Aperta] BIT NULL,
    [Incl_Studio_Cavi] BIT NULL
);
GO

CREATE TABLE [dbo].[Strutture_Cartelle] (
    [ID_Strut] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Nome_Cart] VARCHAR(150) NOT NULL,
    [Cart_Padre] INT NOT NULL,
    [Tipo] INT NULL,
    [Contiene_Sup_Elab] BIT NOT NULL,
    [Fil_Cart_Aggiu] SMALLINT NOT NULL,
    [CartellaServer] VARCHAR(100) NULL,
    [Azione] NCHAR(10) NULL,
    [NuovoNome] VARCHAR(150) NULL
);
GO

CREATE TABLE [dbo].[Sub_Commesse] (
    [Id_SubCom] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Denominazione_Sub] VARCHAR(300) NULL,
    [id_ComTec] INT NULL,
    [Id_Cliente] INT NULL,
    [Id_CapoCom] INT NULL,
    [ID_CapoCom_Agg] INT NULL,
    [Sigla_Sub_Comm] VARCHAR(10) NOT NULL,
    [Aperta] BIT NULL,
    [UbicazMag] VARCHAR(30) NULL
);
GO

CREATE TABLE [dbo].[Tipi_Commessa] (
    [ID_TipoComm] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sigla_Tipo] VARCHAR(5) NOT NULL,
    [Descrizione_Tipo] VARCHAR(100) NOT NULL,
    [Posizionamento_Tipo] VARCHAR(MAX) NULL,
    [id_TipoPrio] INT NOT NULL,
    [Transizione] BIT NULL,
    [Superata] BIT NULL
);
GO

CREATE TABLE [dbo].[ComQualCont] (
    [idComQualifCont] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idCom] INT NULL,
    [idCont] INT NULL,
    [idQual] INT NULL
);
GO

CREATE TABLE [dbo].[MatCode] (
    [id_MatCode] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ComTec] INT NOT NULL,
    [Ordine] VARCHAR(50) NULL,
    [Pos] VARCHAR(50) NULL,
    [MatCode] VARCHAR(50) NULL
);
GO

CREATE TABLE [dbo].[CertificatiTab] (
    [idCatCert] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FamigliaCatCert] VARCHAR(50) NOT NULL,
    [Marca] VARCHAR(50) NULL,
    [Modello] VARCHAR(MAX) NULL,
    [Data] DATE NULL,
    [DataTermVal] DATE NULL,
    [Scaduto] BIT NULL,
    [Ore] NVARCHAR(10) NULL
);
GO

CREATE TABLE [dbo].[CertTabDip] (
    [idCertificato] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idDipen] INT NOT NULL,
    [NomeCert] NVARCHAR(50) NULL,
    [IndNomeFile] NVARCHAR(MAX) NULL,
    [idCatCertCert] INT NOT NULL
);
GO

CREATE TABLE [dbo].[PrioritàVoci] (
    [idPrio] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DescPrio] VARCHAR(50) NOT NULL,
    [LivelloPrio] INT NOT NULL,
    [idTipoPrio] INT NOT NULL
);
GO
