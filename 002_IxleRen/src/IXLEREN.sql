-- Schema of database IXLEREN (tables, views and the rows a first start needs).
-- Run it inside an empty database named IXLEREN. Datenbank.Version is the version that
-- modUpdateDB knows as current, so DBUpdate finds nothing to change.
-- Administrator login: user "Administrator, Admin" (ID 1), password "admin".

SET ANSI_NULLS ON
GO
SET QUOTED_IDENTIFIER ON
GO

-- ------------------------------------------------------------------ schema version
CREATE TABLE [dbo].[Datenbank](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Version] [nchar](10) NOT NULL,
    [Eingespieltam] [datetime] NOT NULL,
    [EingespieltVon] [nvarchar](50) NULL,
    [Lizenzanzahl] [int] NULL,
    [ClientCode] [nvarchar](100) NULL,
    [Server] [bit] NOT NULL,
    [Erstellt_am] [datetime] NULL,
    [ServerCheck] [nvarchar](50) NULL
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[LicVersion](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [LizenzCheck] [nvarchar](50) NULL,
    [Lizenz] [nvarchar](50) NULL,
    [Version] [nvarchar](50) NULL,
    [AnzUser] [int] NULL,
    [AnzMdt] [int] NULL,
    [Ausgecheckt] [int] NULL,
    [Modul] [int] NULL,
    [Stand] [datetime] NULL,
    [Lizenznehmer] [nvarchar](255) NULL,
    CONSTRAINT [PK_LicVersion] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY]
GO

-- ------------------------------------------------------------------ users, roles, units
CREATE TABLE [dbo].[Benutzer](
    [Id] [int] IDENTITY(1,1) NOT NULL,
    [Vorname] [nvarchar](100) NOT NULL DEFAULT (''),
    [Nachname] [nvarchar](100) NOT NULL DEFAULT (''),
    [Passwort] [nvarchar](50) NULL,
    [kuerzel] [nvarchar](50) NOT NULL DEFAULT (''),
    [Email] [nvarchar](255) NULL DEFAULT (''),
    [Kommentar] [nvarchar](max) NULL DEFAULT (''),
    [alleMandanten] [bit] NOT NULL DEFAULT ((0)),
    [Abteilung] [nvarchar](100) NULL,
    [lastlogin] [datetime] NULL,
    [PassGeandertAm] [datetime] NULL,
    [ClientCode] [nvarchar](100) NULL,
    CONSTRAINT [PK_Benutzer] PRIMARY KEY CLUSTERED ([Id] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[UserProfile](
    [profil_id] [int] IDENTITY(1,1) NOT NULL,
    [name] [nvarchar](100) NULL,
    [Rollenverwalten] [bit] NOT NULL DEFAULT ((0)),
    [Benutzerverwalten] [bit] NOT NULL DEFAULT ((0)),
    [IxleRenbearbeiten] [bit] NOT NULL DEFAULT ((0)),
    [GARRIBEXInhaltVerwalten] [bit] NOT NULL DEFAULT ((0)),
    [Arbeitshilfebearbeiten] [bit] NOT NULL DEFAULT ((0)),
    [ArbeitshilfeZuordnen] [bit] NOT NULL DEFAULT ((0)),
    [Serverkonfigurieren] [bit] NOT NULL DEFAULT ((0)),
    [DashboardAnsicht] [bit] NOT NULL DEFAULT ((0)),
    [IxleRenverwalten] [bit] NOT NULL DEFAULT ((0)),
    [ArbeitshilfebearbeitenUebersicht] [bit] NOT NULL DEFAULT ((0)),
    [WiederaufnahmeAendern] [bit] NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_UserProfile] PRIMARY KEY CLUSTERED ([profil_id] ASC)
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[UserProfilMembers](
    [profil_id] [int] NOT NULL,
    [user_id] [int] NOT NULL
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[Einheit](
    [Id] [int] IDENTITY(1,1) NOT NULL,
    [Nr] [int] NOT NULL DEFAULT ((0)),
    [Name] [nvarchar](255) NULL DEFAULT (''),
    [Branche] [nvarchar](255) NULL DEFAULT (''),
    [Adresse] [nvarchar](255) NULL DEFAULT (''),
    [PLZ] [nvarchar](20) NULL DEFAULT (''),
    [Ort] [nvarchar](255) NULL DEFAULT (''),
    [Notizen] [nvarchar](max) NULL DEFAULT (''),
    [Mutterkonzern] [bit] NOT NULL DEFAULT ((0)),
    [Logo] [varbinary](max) NULL,
    CONSTRAINT [PK_Einheit] PRIMARY KEY CLUSTERED ([Id] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[UserEinheit](
    [user_id] [int] NOT NULL,
    [einheit_id] [int] NOT NULL
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[Session](
    [ID_Benutzer] [int] NOT NULL,
    [ID_Session] [nvarchar](50) NOT NULL,
    [logindate] [datetime] NULL,
    [checkdate] [datetime] NULL
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[Mandant](
    [Id] [int] IDENTITY(1,1) NOT NULL,
    [Nr] [int] NULL,
    [Name] [nvarchar](255) NULL,
    [Rechtsform] [nvarchar](100) NULL,
    [Kapitalorientiert] [bit] NULL,
    [Branche] [nvarchar](255) NULL,
    [Sitz] [nvarchar](255) NULL,
    [GegruendetAm] [datetime] NULL,
    [Adresse_str] [nvarchar](255) NULL,
    [Adresse_plz_ort] [nvarchar](255) NULL,
    [Abschlussstichtag] [datetime] NULL,
    [Groesse] [nvarchar](100) NULL,
    [Siegel] [bit] NULL,
    [Notizen] [ntext] NULL,
    [Auftragserweiterung] [nvarchar](255) NULL,
    [Rechnungslegungsnorm] [nvarchar](255) NULL,
    [Ausgelagert] [bit] NULL,
    [Kanzlei] [bit] NULL,
    [Logo] [image] NULL,
    [Abgeschlossen] [bit] NULL,
    [AusgelagertAm] [datetime] NULL,
    [AbgeschlossenAm] [datetime] NULL,
    [AbgeschlossenVon] [nvarchar](100) NULL,
    [AusgelagertVon] [nvarchar](100) NULL
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

-- ------------------------------------------------------------------ lookup tables
CREATE TABLE [dbo].[Anrede](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Anrede] [nvarchar](50) NULL,
    CONSTRAINT [PK_Anrede] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[Titel](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Titel] [nvarchar](50) NULL,
    CONSTRAINT [PK_Titel] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[Rechtsformen](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Rechtsform] [nvarchar](100) NULL,
    CONSTRAINT [PK_Rechtsformen] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[EmailServer](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Adresse] [nvarchar](255) NOT NULL,
    [Port] [smallint] NOT NULL,
    [enableHTMl] [bit] NOT NULL,
    [Benutzername] [nvarchar](100) NULL,
    [Passwort] [nvarchar](100) NULL,
    [Emailabsender] [nvarchar](100) NULL,
    [Betreff] [nvarchar](max) NULL,
    [Body] [nvarchar](max) NULL,
    [enableSsl] [bit] NOT NULL,
    [Intervall] [smallint] NULL,
    CONSTRAINT [PK_EmailServer] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

-- ------------------------------------------------------------------ process tree and its template files
CREATE TABLE [dbo].[TreeView](
    [ID] [int] NOT NULL,
    [ParentID] [int] NULL,
    [Titel] [nvarchar](max) NULL,
    [Handbuch_Id] [int] NULL,
    [Tooltip] [nvarchar](max) NULL,
    [ListimageUrl] [tinyint] NULL,
    [Jahr] [int] NULL,
    [ArbeitshilfeID] [int] NULL DEFAULT ((0)),
    [istSichtbar] [tinyint] NULL DEFAULT ((1)),
    [istSchreibgeschuetzt] [tinyint] NULL DEFAULT ((0)),
    CONSTRAINT [PK_TreeView] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[TreeviewDateien](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Daten] [image] NULL,
    [Dateiname] [nvarchar](218) NULL,
    [Endung] [nvarchar](50) NULL,
    [Eingespielt] [datetime] NULL,
    [VersionUp] [int] NULL,
    [VersionLo] [int] NULL,
    [WiederauflageTage] [int] NULL,
    [WiederauflageVerpflichtend] [bit] NULL,
    [EingespieltVon] [nvarchar](100) NULL,
    [Kommentar] [nvarchar](max) NULL,
    [Art] [int] NULL,
    [Prozess] [nvarchar](max) NULL,
    [istSTD] [bit] NULL,
    [DOCID] [int] NULL,
    [DOCID_Parent] [int] NULL,
    [Intervall] [int] NOT NULL DEFAULT ((3)),
    CONSTRAINT [PK_TreeviewDateien] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

-- ------------------------------------------------------------------ work aids and their copies
CREATE TABLE [dbo].[Arbeitshilfen](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Daten] [image] NULL,
    [Anzeigename] [nvarchar](max) NULL,
    [Art] [int] NULL,
    [Dateiname] [nvarchar](218) NULL,
    [Index] [nvarchar](50) NULL,
    [Endung] [nvarchar](50) NULL,
    [Eingespielt] [datetime] NULL,
    [VersionUp] [int] NULL,
    [VersionLo] [int] NULL,
    [Kommentar] [nvarchar](max) NULL,
    [Erstellt am] [datetime] NULL,
    [Erstellt von] [nvarchar](max) NULL,
    [letzteAenderung am] [datetime] NULL,
    [letzteAenderung von] [nvarchar](max) NULL,
    [Wiederaufnahme am] [datetime] NULL,
    [Wiederaufnahme von] [nvarchar](max) NULL,
    [Kontrolle am] [datetime] NULL,
    [Kontrolle von] [nvarchar](max) NULL,
    [aktiv] [datetime] NULL,
    [gesperrt] [bit] NOT NULL DEFAULT ((0)),
    [gesperrtVon] [nvarchar](50) NULL,
    [gesperrtAm] [datetime] NULL,
    [inPapierkorb] [bit] NULL,
    [istFreigegeben] [bit] NULL,
    [ParentIDRef] [int] NULL,
    [ID_Orginal] [int] NULL,
    [istFertigBearbeitet] [bit] NULL,
    [Prozess] [nvarchar](max) NULL,
    [ID_Edit] [int] NOT NULL DEFAULT ((0)),
    [Sortierung] [nvarchar](255) NULL,
    [InhaltSuche] [nvarchar](max) NULL,
    [einheit_ID] [int] NULL DEFAULT ((1)),
    [Intervall] [int] NOT NULL DEFAULT ((3)),
    [DOCID] [int] NULL,
    CONSTRAINT [PK_Arbeitshilfen] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[Arbeitshilfen_historie](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [ID_ARBEITSHILFE] [int] NULL,
    [Daten] [image] NULL,
    [Anzeigename] [nvarchar](max) NULL,
    [Art] [int] NULL,
    [Dateiname] [nvarchar](218) NULL,
    [Index] [nvarchar](50) NULL,
    [Endung] [nvarchar](50) NULL,
    [Eingespielt] [datetime] NULL,
    [VersionUp] [int] NULL,
    [VersionLo] [int] NULL,
    [Kommentar] [nvarchar](max) NULL,
    [Erstellt am] [datetime] NULL,
    [Erstellt von] [nvarchar](max) NULL,
    [letzteAenderung am] [datetime] NULL,
    [letzteAenderung von] [nvarchar](max) NULL,
    [Wiederaufnahme am] [datetime] NULL,
    [Wiederaufnahme von] [nvarchar](max) NULL,
    [Kontrolle am] [datetime] NULL,
    [Kontrolle von] [nvarchar](max) NULL,
    [aktiv] [datetime] NULL,
    [gesperrt] [bit] NOT NULL DEFAULT ((0)),
    [gesperrtVon] [nvarchar](50) NULL,
    [gesperrtAm] [datetime] NULL,
    [inPapierkorb] [bit] NULL,
    [istFreigegeben] [bit] NULL,
    [ParentIDRef] [int] NULL,
    [ID_Orginal] [int] NULL,
    [InhaltSuche] [nvarchar](max) NULL,
    [Intervall] [int] NOT NULL DEFAULT ((3))
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[Arbeitshilfen_IxleRen](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [ID_ARBEITSHILFE] [int] NULL,
    [RefTCMSAHID] [int] NULL,
    [Daten] [image] NULL,
    [Anzeigename] [nvarchar](max) NULL,
    [Art] [int] NULL,
    [Dateiname] [nvarchar](218) NULL,
    [Index] [nvarchar](50) NULL,
    [Endung] [nvarchar](50) NULL,
    [Eingespielt] [datetime] NULL,
    [VersionUp] [int] NULL,
    [VersionLo] [int] NULL,
    [Kommentar] [nvarchar](max) NULL,
    [Erstellt am] [datetime] NULL,
    [Erstellt von] [nvarchar](max) NULL,
    [letzteAenderung am] [datetime] NULL,
    [letzteAenderung von] [nvarchar](max) NULL,
    [Wiederaufnahme am] [datetime] NULL,
    [Wiederaufnahme von] [nvarchar](max) NULL,
    [Kontrolle am] [datetime] NULL,
    [Kontrolle von] [nvarchar](max) NULL,
    [aktiv] [datetime] NULL,
    [gesperrt] [bit] NOT NULL DEFAULT ((0)),
    [gesperrtVon] [nvarchar](50) NULL,
    [gesperrtAm] [datetime] NULL,
    [inPapierkorb] [bit] NULL,
    [istFreigegeben] [bit] NULL,
    [ParentIDRef] [int] NULL,
    [ID_Orginal] [int] NULL,
    [InhaltSuche] [nvarchar](max) NULL,
    [Intervall] [int] NOT NULL DEFAULT ((3)),
    CONSTRAINT [PK_Arbeitshilfen_IxleRen] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[Arbeitshilfen_Edit_Arbeitsplatz](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [ID_ORGINAL] [int] NULL,
    [Daten] [image] NULL,
    [Anzeigename] [nvarchar](max) NULL,
    [Dateiname] [nvarchar](218) NULL,
    [Endung] [nvarchar](50) NULL,
    [Intervall] [int] NOT NULL DEFAULT ((3)),
    CONSTRAINT [PK_Arbeitshilfen_Edit_Arbeitsplatz] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[Arbeitshilfen_InBearbeitung](
    [ID_Benutzer] [int] NOT NULL,
    [ID_Arbeitshilfe] [int] NOT NULL,
    [opendate] [datetime] NULL,
    [checkdate] [datetime] NULL
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[Arbeitshilfen_Ablage](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Daten] [image] NULL,
    [ID_Arbeitshilfen] [int] NOT NULL,
    [Anzeigename] [nvarchar](max) NOT NULL,
    [Dateiname] [nvarchar](218) NOT NULL,
    CONSTRAINT [PK_Arbeitshilfen_Ablage] PRIMARY KEY NONCLUSTERED ([ID] ASC),
    CONSTRAINT [FK_Arbeitshilfen_Ablage_Arbeitshilfen] FOREIGN KEY ([ID_Arbeitshilfen])
        REFERENCES [dbo].[Arbeitshilfen] ([ID]) ON UPDATE CASCADE ON DELETE CASCADE
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[Vorlagen](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [Daten] [image] NULL,
    [Anzeigename] [nvarchar](max) NULL,
    [Art] [int] NULL,
    [Dateiname] [nvarchar](218) NULL,
    [Endung] [nvarchar](50) NULL,
    [Eingespielt] [datetime] NULL,
    [VersionUp] [int] NULL,
    [VersionLo] [int] NULL,
    [Kommentar] [nvarchar](max) NULL,
    [Erstellt am] [datetime] NULL,
    [Erstellt von] [nvarchar](max) NULL,
    [letzteAenderung am] [datetime] NULL,
    [letzteAenderung von] [nvarchar](max) NULL,
    [istFreigegeben] [bit] NULL,
    [Sortierung] [nvarchar](255) NULL,
    CONSTRAINT [PK_Vorlagen] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

-- ------------------------------------------------------------------ assignments
CREATE TABLE [dbo].[UserArbeitshilfen](
    [benutzer_id] [int] NOT NULL,
    [treeviewDateienAH_id] [int] NOT NULL
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[UserBearbeiter](
    [Benutzer_ID] [int] NOT NULL,
    [AH_ID] [int] NOT NULL
) ON [PRIMARY]
GO

CREATE TABLE [dbo].[UserKontrolle](
    [Benutzer_ID] [int] NOT NULL,
    [AH_ID] [int] NOT NULL
) ON [PRIMARY]
GO

-- ------------------------------------------------------------------ board ("IxleRen") trees
CREATE TABLE [dbo].[TreeViewIxleRen](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [ParentID] [int] NULL,
    [Referenz] [nvarchar](max) NULL,
    [Titel] [nvarchar](max) NULL,
    [Nettorisiko] [nvarchar](max) NULL,
    [NA] [bit] NULL,
    [Ja] [bit] NULL,
    [Nein] [bit] NULL,
    [Stand am] [datetime] NULL,
    [Wiederaufnahme am] [datetime] NULL,
    [Wiederaufnahme durch] [nvarchar](max) NULL,
    [Kontrolle am] [datetime] NULL,
    [Kontrolle durch] [nvarchar](max) NULL,
    [Sichtbar] [bit] NULL,
    [ArbeitshilfeID] [int] NULL,
    [isBold] [bit] NULL,
    [NAVorhanden] [bit] NULL,
    [KontrolleVorhanden] [bit] NULL,
    [NettoRisikoVorhanden] [bit] NULL,
    [RefParentID] [int] NULL,
    [RefTCMSAHID] [int] NULL,
    [ZF_J] [bit] NULL,
    [ZF_N] [bit] NULL,
    [istSchreibgeschuetzt] [bit] NULL,
    [Reihenfolge] [nvarchar](max) NULL,
    CONSTRAINT [PK_TreeViewIxleRen] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[TreeViewIxleRenAnlageA](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [ParentID] [int] NULL,
    [Referenz] [nvarchar](max) NULL,
    [Titel] [nvarchar](max) NULL,
    [Sichtbar] [bit] NULL,
    [ArbeitshilfeID] [int] NULL,
    [AufgabenerfüllungIntern] [bit] NULL,
    [AufgabenerfüllungExtern] [bit] NULL,
    [AufgabenerfüllungDetails] [bit] NULL,
    [AufgabenerfüllungExternName] [nvarchar](max) NULL,
    [AufgabenerfüllungExternAnsprechpartner] [nvarchar](max) NULL,
    [Stand am] [datetime] NULL,
    [Wiederaufnahme am] [datetime] NULL,
    [Wiederaufnahme durch] [nvarchar](max) NULL,
    [Kontrolle am] [datetime] NULL,
    [Kontrolle durch] [nvarchar](max) NULL,
    [RefParentID] [int] NULL,
    [RefTCMSAHID] [int] NULL,
    [hatCBExtern] [bit] NOT NULL DEFAULT ((0)),
    CONSTRAINT [PK_TreeViewIxleRenAnlageA] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

CREATE TABLE [dbo].[TreeViewIxleRenAnlageB](
    [ID] [int] IDENTITY(1,1) NOT NULL,
    [ParentID] [int] NULL,
    [Referenz] [nvarchar](max) NULL,
    [Titel] [nvarchar](max) NULL,
    [Sichtbar] [bit] NULL,
    [ArbeitshilfeID] [int] NULL,
    [Kenntnisnahme] [bit] NULL,
    [Information_GL] [bit] NULL,
    [Stand am] [datetime] NULL,
    [Wiederaufnahme am] [datetime] NULL,
    [Wiederaufnahme durch] [nvarchar](max) NULL,
    [Kontrolle am] [datetime] NULL,
    [Kontrolle durch] [nvarchar](max) NULL,
    [RefID] [int] NULL,
    [RefTCMSAHID] [int] NULL,
    CONSTRAINT [PK_TreeViewIxleRenAnlageB] PRIMARY KEY CLUSTERED ([ID] ASC)
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
GO

-- ------------------------------------------------------------------ views
CREATE VIEW [dbo].[View_IxleRen_Individuel] AS
SELECT a.ID, a.ParentID, a.Referenz, a.Titel, a.Nettorisiko, a.NA, a.Ja, a.Nein, a.[Stand am], a.[Wiederaufnahme am],
       a.[Wiederaufnahme durch], a.[Kontrolle am], a.[Kontrolle durch], a.Sichtbar, a.ArbeitshilfeID, a.isBold,
       a.NAVorhanden, a.KontrolleVorhanden, a.NettoRisikoVorhanden, a.RefParentID, a.RefTCMSAHID, b.istFreigegeben,
       a.ZF_J, a.ZF_N, a.Reihenfolge, a.istSchreibgeschuetzt, d.Dateiname, d.Art
FROM dbo.TreeViewIxleRen AS a
LEFT OUTER JOIN dbo.Arbeitshilfen_IxleRen AS b ON a.RefTCMSAHID = b.ID
LEFT OUTER JOIN Arbeitshilfen AS d ON a.RefParentID = d.ParentIDRef
WHERE d.Art = 0 OR d.Art IS NULL
GO

CREATE VIEW [dbo].[View_IxleRen_Alle] AS
SELECT a.ID, a.ParentID, a.Referenz, a.Titel, a.Nettorisiko, a.NA, a.Ja, a.Nein, a.[Stand am], a.[Wiederaufnahme am],
       a.[Wiederaufnahme durch], a.[Kontrolle am], a.[Kontrolle durch], a.Sichtbar, a.ArbeitshilfeID, a.isBold,
       a.NAVorhanden, a.KontrolleVorhanden, a.NettoRisikoVorhanden, a.RefParentID, a.RefTCMSAHID, b.istFreigegeben,
       a.ZF_J, a.ZF_N, a.Reihenfolge, a.istSchreibgeschuetzt
FROM dbo.TreeViewIxleRen AS a
LEFT OUTER JOIN dbo.Arbeitshilfen_IxleRen AS b ON a.RefTCMSAHID = b.ID
GO

CREATE VIEW [dbo].[View_IxleRen] AS
SELECT a.ID, a.ParentID, a.Referenz, a.Titel, a.Nettorisiko, a.NA, a.Ja, a.Nein, a.[Stand am], a.[Wiederaufnahme am],
       a.[Wiederaufnahme durch], a.[Kontrolle am], a.[Kontrolle durch], a.Sichtbar, a.ArbeitshilfeID, a.isBold,
       a.NAVorhanden, a.KontrolleVorhanden, a.NettoRisikoVorhanden, a.RefParentID, a.RefTCMSAHID, b.istFreigegeben,
       a.Ja AS Pflichteinhaltung_J, a.Nein AS Pflichteinhaltung_N, a.ZF_J, a.ZF_N, a.Reihenfolge, a.istSchreibgeschuetzt
FROM dbo.TreeViewIxleRen AS a
LEFT OUTER JOIN dbo.Arbeitshilfen_IxleRen AS b ON a.RefTCMSAHID = b.ID
GO

-- BEARBEITER / KONTROLLE: the short names of the users assigned to the node's file, comma-separated
CREATE VIEW [dbo].[View_Treeview] AS
SELECT t.ID, t.ParentID, t.Titel, t.Handbuch_Id, t.Tooltip, t.ListimageUrl, t.Jahr, t.istSichtbar, t.istSchreibgeschuetzt,
       t.ArbeitshilfeID, d.Dateiname, d.WiederauflageVerpflichtend, d.WiederauflageTage, d.Kommentar, d.VersionUp,
       d.VersionLo, d.Prozess, d.Art, d.Intervall,
       (SELECT STRING_AGG(u.kuerzel, ',') FROM dbo.UserBearbeiter AS ub INNER JOIN dbo.Benutzer AS u ON u.Id = ub.Benutzer_ID
         WHERE ub.AH_ID = t.ArbeitshilfeID AND t.ArbeitshilfeID <> 0) AS BEARBEITER,
       (SELECT STRING_AGG(u.kuerzel, ',') FROM dbo.UserKontrolle AS uk INNER JOIN dbo.Benutzer AS u ON u.Id = uk.Benutzer_ID
         WHERE uk.AH_ID = t.ArbeitshilfeID AND t.ArbeitshilfeID <> 0) AS KONTROLLE
FROM dbo.TreeView AS t
LEFT OUTER JOIN dbo.TreeviewDateien AS d ON d.ID = t.ArbeitshilfeID
GO

-- one row per tree node and user; istSichtbar = 1 where the node is assigned to that user
CREATE VIEW [dbo].[View_ArbeitshilfenUser] AS
SELECT t.ID, t.ParentID, t.Titel, t.Handbuch_Id, t.Tooltip, t.ListimageUrl, t.Jahr,
       CASE WHEN EXISTS (SELECT 1 FROM dbo.UserArbeitshilfen AS ua WHERE ua.benutzer_id = b.Id AND ua.treeviewDateienAH_id = t.ID)
            THEN 1 ELSE 0 END AS istSichtbar,
       t.istSchreibgeschuetzt, t.ArbeitshilfeID, d.VersionUp, d.VersionLo, b.Id AS benutzer_id
FROM dbo.TreeView AS t
CROSS JOIN dbo.Benutzer AS b
LEFT OUTER JOIN dbo.TreeviewDateien AS d ON d.ID = t.ArbeitshilfeID
GO

CREATE VIEW [dbo].[View_GARRIBEX_Individuelle_Dateien] AS
SELECT ID, Dateiname, ParentIDRef AS RefId
FROM dbo.Arbeitshilfen
WHERE ID_Edit = 0
GO

CREATE VIEW [dbo].[View_Dashboard_Bearbeitungsstand] AS
SELECT ID, Anzeigename, Art, Dateiname, [Index], Endung, Eingespielt, VersionUp, VersionLo, Kommentar, [Erstellt am],
       [Erstellt von], [letzteAenderung am], [letzteAenderung von], [Wiederaufnahme am], [Wiederaufnahme von],
       [Kontrolle am], [Kontrolle von], aktiv, gesperrt, gesperrtVon, gesperrtAm, inPapierkorb, istFreigegeben,
       ParentIDRef, ID_Orginal,
       CASE WHEN [Wiederaufnahme am] < GETDATE() THEN 'Zur Wiederaufnahme'
            WHEN [Kontrolle am] IS NOT NULL THEN 'Erledigt'
            WHEN istFreigegeben = 1 THEN 'Zur Kontrolle'
            ELSE 'offene Posten' END AS status,
       CASE WHEN [Wiederaufnahme am] < GETDATE() THEN 0 WHEN [Kontrolle am] IS NOT NULL THEN 1 ELSE 0 END AS Flag_Erledigt,
       CASE WHEN [Wiederaufnahme am] < GETDATE() OR [Kontrolle am] IS NOT NULL OR istFreigegeben = 1 THEN 0 ELSE 1 END AS Flag_InBearbeittung,
       CASE WHEN [Wiederaufnahme am] < GETDATE() THEN 1 ELSE 0 END AS Flag_Wiederaufnahme,
       CASE WHEN [Wiederaufnahme am] < GETDATE() OR [Kontrolle am] IS NOT NULL THEN 0 WHEN istFreigegeben = 1 THEN 1 ELSE 0 END AS Flag_ZurKontrolle
FROM dbo.Arbeitshilfen
WHERE ID_Edit = 0
GO

CREATE VIEW [dbo].[View_Dashboard_Beabeitungsstand_Chart] AS
SELECT u.kuerzel, ub.AH_ID,
       CASE WHEN a.[Wiederaufnahme am] < GETDATE() THEN N'Zur Wiederaufnahme fällige'
            WHEN a.[Kontrolle am] IS NOT NULL THEN 'Erledigte Prozesse'
            WHEN a.istFreigegeben = 1 THEN 'Zur Kontrolle freigegeben'
            ELSE 'Offene Prozesse' END AS status,
       CASE WHEN a.istFreigegeben = 1 THEN 1 ELSE 0 END AS Flag_Freigegeben,
       CASE WHEN a.[Kontrolle am] IS NOT NULL THEN 1 ELSE 0 END AS Flag_kontrolle,
       CASE WHEN a.[Wiederaufnahme am] < GETDATE() OR a.[Kontrolle am] IS NOT NULL OR a.istFreigegeben = 1 THEN 0 ELSE 1 END AS Flas_InBearbeitung,
       CASE WHEN a.[Wiederaufnahme am] < GETDATE() THEN 1 ELSE 0 END AS Flag_ZurWiederaufnahme
FROM dbo.Benutzer AS u
INNER JOIN dbo.UserBearbeiter AS ub ON ub.Benutzer_ID = u.Id
INNER JOIN dbo.Arbeitshilfen AS a ON a.ID_Orginal = ub.AH_ID AND a.ID_Edit = 0
GO

-- ------------------------------------------------------------------ rows for the first start
INSERT INTO [dbo].[Datenbank] ([Version], [Eingespieltam], [EingespieltVon], [Lizenzanzahl], [ClientCode], [Server], [Erstellt_am])
VALUES ('2.0.13', GETDATE(), 'setup', 1, '-1', 1, GETDATE())
GO

INSERT INTO [dbo].[Einheit] ([Nr], [Name], [Branche], [Adresse], [PLZ], [Ort], [Notizen], [Mutterkonzern])
VALUES (1, 'Zentrale', '', '', '', '', '', 1)
GO

INSERT INTO [dbo].[Benutzer] ([Vorname], [Nachname], [Passwort], [kuerzel], [Email], [Kommentar], [alleMandanten], [Abteilung], [ClientCode])
VALUES ('Admin', 'Administrator', '21232f297a57a5a743894a0e4a801fc3', 'admin', '', '', 1, '', '')
GO

INSERT INTO [dbo].[UserProfile] ([name], [Rollenverwalten], [Benutzerverwalten], [IxleRenbearbeiten], [GARRIBEXInhaltVerwalten],
    [Arbeitshilfebearbeiten], [ArbeitshilfeZuordnen], [Serverkonfigurieren], [DashboardAnsicht], [IxleRenverwalten],
    [ArbeitshilfebearbeitenUebersicht], [WiederaufnahmeAendern])
VALUES ('Administrator', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)
GO

INSERT INTO [dbo].[UserProfilMembers] ([profil_id], [user_id]) VALUES (1, 1)
GO

INSERT INTO [dbo].[UserEinheit] ([user_id], [einheit_id]) VALUES (1, 1)
GO

-- The root folder of the tree of work papers: the tree's views start from its first node.
INSERT INTO [dbo].[TreeView] ([ID], [ParentID], [Titel], [Handbuch_Id], [Tooltip], [ListimageUrl], [Jahr], [ArbeitshilfeID], [istSichtbar], [istSchreibgeschuetzt])
VALUES (1, 0, 'Arbeitshilfen', 0, '', 0, 0, 0, 1, 0)
GO
