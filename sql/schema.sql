-- Schema of the quatanex database (SQL Server, schema dbo): the tables that the program maps.
-- Column types follow the LINQ to SQL mappings, those of tblMitarbeiter the typed DataSet. Of
-- tbltitel the code names only the key titid, so it holds that and one text column, tittitel.
-- The foreign keys are the associations of the mappings, named as the relations of the DataSet.

CREATE TABLE [dbo].[tblParameter] (
    [parid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [parBeschreibung] VARCHAR(1000) NULL,
    [parBereich] VARCHAR(255) NOT NULL,
    [parName] VARCHAR(255) NOT NULL,
    [parStringValue1] VARCHAR(1000) NULL,
    [parStringValue2] VARCHAR(1000) NULL,
    [parStringValue3] VARCHAR(1000) NULL,
    [parStringValue4] VARCHAR(1000) NULL,
    [parint1] INT NOT NULL,
    [parint2] INT NOT NULL,
    [parfloat1] FLOAT NOT NULL,
    [parfloat2] FLOAT NOT NULL,
    [parbool1] BIT NOT NULL,
    [parbool2] BIT NOT NULL,
    [parDefault] BIT NOT NULL,
    [parvisible] BIT NULL
);

CREATE TABLE [dbo].[tblTexte] (
    [txtid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [txt_FremdID] INT NOT NULL,
    [txtTyp] INT NOT NULL,
    [txtTitel] VARCHAR(255) NULL,
    [txtText] VARCHAR(8000) NULL,
    [txtName] VARCHAR(2000) NULL,
    [txtUser] VARCHAR(255) NULL
);

CREATE TABLE [dbo].[tblanreden] (
    [anrid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [anranrede] VARCHAR(255) NULL,
    [anrtext] VARCHAR(255) NULL
);

CREATE TABLE [dbo].[tbllaender] (
    [lndid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [lndname] VARCHAR(255) NULL,
    [lndaktiv] BIT NOT NULL
);

CREATE TABLE [dbo].[tbltitel] (
    [titid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [tittitel] VARCHAR(255) NULL
);

CREATE TABLE [dbo].[tblpersonen] (
    [perid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [perName1] VARCHAR(1000) NULL,
    [perName2] VARCHAR(255) NULL,
    [pername3] VARCHAR(1000) NULL,
    [perfirma1] VARCHAR(255) NULL,
    [perfirma2] VARCHAR(255) NULL,
    [perfirma3] VARCHAR(255) NULL,
    [perplz] VARCHAR(20) NULL,
    [perplz_pf] VARCHAR(20) NULL,
    [perstr] VARCHAR(255) NULL,
    [peradresszusatz] VARCHAR(255) NULL,
    [perpostfach] VARCHAR(255) NULL,
    [perort] VARCHAR(255) NULL,
    [persprache] VARCHAR(255) NULL,
    [per_lndid] INT NOT NULL,
    [per_adaid] INT NOT NULL,
    [perabteilung] VARCHAR(255) NULL,
    [per_anrid] INT NOT NULL,
    [per_titid] INT NULL,
    [perkommentar] VARCHAR(8000) NULL,
    [permoddate] INT NULL,
    [perinsertdate] DATETIME NOT NULL,
    [perinsertuser] VARCHAR(100) NULL,
    [perKilometer] FLOAT NULL,
    [per_relid] INT NULL,
    [per_lndidHerkunft] INT NULL,
    CONSTRAINT [FK_tblpersonen_tblanreden] FOREIGN KEY ([per_anrid]) REFERENCES [dbo].[tblanreden] ([anrid]),
    CONSTRAINT [FK_tblpersonen_tbllaender] FOREIGN KEY ([per_lndid]) REFERENCES [dbo].[tbllaender] ([lndid]),
    CONSTRAINT [FK_tblPersonen_tbllanderHerkunft] FOREIGN KEY ([per_lndidHerkunft]) REFERENCES [dbo].[tbllaender] ([lndid]),
    CONSTRAINT [FK_tblpersonen_tbltitel] FOREIGN KEY ([per_titid]) REFERENCES [dbo].[tbltitel] ([titid])
);

CREATE TABLE [dbo].[tblMitarbeiter] (
    [mitid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mit_perid] INT NOT NULL,
    [mitgeburtstag] DATETIME NOT NULL,
    [mitkommentar] VARCHAR(8000) NULL,
    [mitistweiblich] BIT NOT NULL,
    [mitaktivab] DATETIME NOT NULL,
    [mitaktivbis] DATETIME NULL,
    [mitdbuser] VARCHAR(100) NULL,
    [mitdbpwd] VARCHAR(100) NULL,
    [mitIsAdmin] BIT NULL,
    CONSTRAINT [FK_tblMitarbeiter_tblpersonen] FOREIGN KEY ([mit_perid]) REFERENCES [dbo].[tblpersonen] ([perid])
);

CREATE TABLE [dbo].[tblfachdienste] (
    [fdiid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fdi_perid] INT NOT NULL,
    [fdiKommentar] VARCHAR(1000) NULL,
    [fdiBetriebsstaettenNr] VARCHAR(50) NULL,
    [fdiArztNr] VARCHAR(50) NULL,
    [fdiaktiv] BIT NOT NULL,
    [fdi_btnid] INT NULL,
    [fdiIstKooperationspartner] BIT NULL,
    [fdiInstKZ] VARCHAR(255) NULL,
    [fdiLEGS] VARCHAR(255) NULL,
    CONSTRAINT [FK_tblfachdienste_tblpersonen] FOREIGN KEY ([fdi_perid]) REFERENCES [dbo].[tblpersonen] ([perid])
);

CREATE TABLE [dbo].[tblPatienten] (
    [patid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [patNummer] VARCHAR(50) NOT NULL,
    [pat_perid] INT NOT NULL,
    [pat_gkvid] INT NOT NULL,
    [pat_kstid] INT NOT NULL,
    [patIstWeiblich] BIT NOT NULL,
    [patGeburtstag] DATETIME NOT NULL,
    [patErstkontakt] DATETIME NULL,
    [patInsertUser] VARCHAR(255) NOT NULL,
    [patInsertDate] DATETIME NULL,
    [patKommentar] VARCHAR(8000) NULL,
    [patAbgerechnet] BIT NULL,
    [pat_mitid] INT NULL,
    [patErstKontaktKH] BIT NULL,
    [pataktiv] BIT NULL,
    [patVersichertennummer] VARCHAR(255) NULL,
    [patSterbedatum] DATETIME NULL,
    [pat_peridMomentan] INT NULL,
    [patSterbeKommentar] VARCHAR(1000) NULL,
    [pat_stoid] INT NULL,
    [pat_vmaidVV] INT NOT NULL,
    [pat_vmaidPV] INT NOT NULL,
    [patMigrationshintergrund] BIT NULL,
    [patBemDeckblatt] VARCHAR(8000) NULL,
    [patSterbeangaben] VARCHAR(1000) NULL,
    [patSterbeOrtNachWunsch] BIT NULL,
    [pat_gleid] INT NULL,
    [patZuzahlungsBefreit] BIT NULL,
    [pat_vinid] INT NULL,
    [patEinnahmeZeiten] VARCHAR(255) NULL,
    [patAllergien] VARCHAR(1000) NULL,
    [patAbgerechnetAm] DATETIME NULL,
    [patZuListen] BIT NULL,
    CONSTRAINT [FK_tblPatienten_tblpersonen] FOREIGN KEY ([pat_perid]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK_tblPatienten_tblPersonen_Momentan] FOREIGN KEY ([pat_peridMomentan]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK_tblPatienten_tblMitarbeiter] FOREIGN KEY ([pat_mitid]) REFERENCES [dbo].[tblMitarbeiter] ([mitid])
);

CREATE TABLE [dbo].[tblAngehoerigenBeziehung] (
    [astid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [astText] VARCHAR(255) NULL,
    [astaktiv] BIT NULL
);

CREATE TABLE [dbo].[tblAngehoerige] (
    [angid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ang_Perid] INT NULL,
    [ang_astid] INT NULL,
    [ang_jusid] INT NULL,
    [ang_spfID] INT NULL,
    [ang_patid] INT NOT NULL,
    [ang_vozid] INT NULL,
    [angKommentar] VARCHAR(8000) NULL,
    [angaktiv] BIT NULL,
    CONSTRAINT [FK_tblAngehoerige_tblpersonen] FOREIGN KEY ([ang_Perid]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK_tblAngehoerige_tblAngehoerigenBeziehung] FOREIGN KEY ([ang_astid]) REFERENCES [dbo].[tblAngehoerigenBeziehung] ([astid]),
    CONSTRAINT [FK_tblAngehoerige_tblPatienten] FOREIGN KEY ([ang_patid]) REFERENCES [dbo].[tblPatienten] ([patid])
);

CREATE TABLE [dbo].[tblEvents] (
    [evtid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [evtText] VARCHAR(8000) NULL,
    [evtDate] DATETIME NOT NULL,
    [evtOrt] VARCHAR(2000) NULL,
    [evtBemerkung] VARCHAR(2000) NULL,
    [evtUser] VARCHAR(255) NULL
);

CREATE TABLE [dbo].[tblEventsPersons] (
    [evpid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [evp_perID] INT NOT NULL,
    [evp_evtid] INT NULL,
    [evp_angid] INT NULL,
    [evpZugesagtAm] DATETIME NULL,
    [evpUser] VARCHAR(255) NULL,
    [evp_fdiid] INT NULL,
    [evpAbgesagtAm] DATETIME NULL,
    [evpTeilgenommen] BIT NULL,
    [evpBemerkung] VARCHAR(2000) NULL,
    [evp_mitid] INT NULL,
    CONSTRAINT [FK__tblEventsPersons_tblPersonen] FOREIGN KEY ([evp_perID]) REFERENCES [dbo].[tblpersonen] ([perid]),
    CONSTRAINT [FK__tblEventsPersons_tblEvents] FOREIGN KEY ([evp_evtid]) REFERENCES [dbo].[tblEvents] ([evtid]),
    CONSTRAINT [FK__tblEventsPersons_tblAngehoerige] FOREIGN KEY ([evp_angid]) REFERENCES [dbo].[tblAngehoerige] ([angid]),
    CONSTRAINT [FK__tblEventsPersons_tblFachdienste] FOREIGN KEY ([evp_fdiid]) REFERENCES [dbo].[tblfachdienste] ([fdiid]),
    CONSTRAINT [FK__tblEventsPersons_tblMitarbeiter] FOREIGN KEY ([evp_mitid]) REFERENCES [dbo].[tblMitarbeiter] ([mitid])
);
