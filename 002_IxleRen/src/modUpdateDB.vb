' Brings a SQL Server schema up to the level the program expects. It reads the stored version
' string from the Datenbank table, then runs each newer upgrade step in ascending order. DBUpdate
' drives the work: get_istDatenbankVersion reads the version once and publishes it in
' meineAktuelleServerVersion, FormatVersionString turns versions into comparable digit strings,
' and UpdateTable_DBVersion executes each step's statement list. From step 2.0.4 on, setMD5Server
' rewrites the ServerCheck hash before the version is stamped. Most steps write their version into
' Datenbank only after their statements succeed, so a failed step leaves the older version stored
' and runs again on the next call.
Imports System.Data.SqlClient
Module modUpdateDB
    ''' <summary>
    ''' Holds the version read at the start of DBUpdate, or "1.0.0" when the column is empty;
    ''' DBUpdate sets it to the target version only after the 2.0.12 and 2.0.13 steps.
    ''' </summary>
    Public meineAktuelleServerVersion As String
    Private Function get_istDatenbankVersion() As String
        Dim myConnString As String = My.Settings.IXLEREN_ConnectionString
        Dim sSQL = "select Version from Datenbank"
        ' Stays "0" if opening the connection or running the query throws, because the Catch below
        ' is empty; "0" compares below every upgrade target, so every step then runs.
        Dim istDBVersion As String = "0"
        Try
            Using conn As New SqlConnection(myConnString)
                conn.Open()
                Using TestCMD2 As New SqlCommand(sSQL, conn)
                    TestCMD2.CommandText = sSQL
                    ' ExecuteScalar returns the Version of the first row. A NULL value or an empty
                    ' table gives DBNull or Nothing, which Convert.ToString turns into "".
                    istDBVersion = Convert.ToString(TestCMD2.ExecuteScalar())
                End Using
                If conn.State = ConnectionState.Open Then conn.Close()
            End Using
        Catch ex As Exception

        End Try
        meineAktuelleServerVersion = IIf(istDBVersion = "", "1.0.0", istDBVersion)
        Return meineAktuelleServerVersion
    End Function
    ''' <summary>
    ''' Statements run one after another on one connection with no transaction. The first failure
    ''' skips the rest of the list and is thrown on to the caller.
    ''' </summary>
    Private Sub UpdateTable_DBVersion(mySQLQUerylist As List(Of String))
        Dim myConnString As String = My.Settings.IXLEREN_ConnectionString
        Dim sSQL = ""
        Try
            Using conn As New SqlConnection(myConnString)
                conn.Open()
                ' The command is created with empty text and reused; CommandText is replaced
                ' before each ExecuteNonQuery, so each list entry runs as its own batch. An empty
                ' list opens and closes the connection without running anything.
                Using TestCMD2 As New SqlCommand(sSQL, conn)
                    For Each a In mySQLQUerylist
                        TestCMD2.CommandText = a
                        TestCMD2.ExecuteNonQuery()
                    Next
                End Using
                If conn.State = ConnectionState.Open Then conn.Close()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Pads each dot-separated part to three digits, joins them, and then CInt drops the leading
    ''' zeros. For example, "2.0.12" gives "002"&amp;"000"&amp;"012" = "002000012", returned as
    ''' "2000012", while "2.0.9" gives "2000009". A part that is not a whole number makes CInt
    ''' throw, and a part above 999 takes more than three digits.
    ''' </summary>
    Private Function FormatVersionString(isDBVersion As String) As String
        Dim istArray() As String = isDBVersion.Split(".")
        Dim istDBVersion As String
        For Each a As String In istArray
            ' istDBVersion starts as Nothing, which &= treats as an empty string on the first
            ' pass.
            istDBVersion &= CInt(a).ToString("000")
        Next
        Return CInt(istDBVersion).ToString
    End Function


    Public Sub DBUpdate()
        Dim mySQLQUeryList As New List(Of String)
        ' Read once. Every step below compares against this original value, so a database several
        ' versions behind runs all missing steps in order within one call.
        Dim istVersion As String = get_istDatenbankVersion()
        Dim sollVersion As String = ""
        Try
            sollVersion = "2.0.0"
            ' < compares the two returned strings as text. When they have equal length, as with
            ' "1000000" against "2000000", this matches numeric order.
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                ' Creates Datenbank only when it is missing and seeds one row at version '0', so
                ' the version update at the end of this list has a row to change.
                mySQLQUeryList.Add("IF NOT EXISTS (SELECT * FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = 'Datenbank') BEGIN CREATE TABLE [dbo].[Datenbank]([ID] [int] IDENTITY(1,1) NOT NULL,[Version] [nchar](10) NOT NULL,[Eingespieltam] [datetime] NOT NULL,[EingespieltVon] [nvarchar](50) NULL,[Lizenzanzahl] [int] NULL,[ClientCode] [nvarchar](100) NULL,[Server] [bit] NOT NULL) ON [PRIMARY] INSERT INTO Datenbank([Version],[Eingespieltam],[EingespieltVon],[Lizenzanzahl],[ClientCode],[Server]) Values ('0',GETDATE(),'updater',1,'-1',1 ) END")
                mySQLQUeryList.Add("IF Not EXISTS (SELECT * FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = 'Arbeitshilfen_Ablage') BEGIN CREATE TABLE [dbo].[Arbeitshilfen_Ablage]([ID] [int] IDENTITY(1,1) NOT NULL,[Daten] [image] NULL,[ID_Arbeitshilfen] [int] NOT NULL,[Anzeigename] [nvarchar](max) NOT NULL,[Dateiname] [nvarchar](218) NOT NULL,CONSTRAINT [PK_Arbeitshilfen_Ablage] PRIMARY KEY NONCLUSTERED ([ID] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON, OPTIMIZE_FOR_SEQUENTIAL_KEY = OFF) ON [PRIMARY]) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY] END")
                ' Adds the foreign key WITH CHECK only when it is missing; the next statement then
                ' enables it whenever it exists.
                mySQLQUeryList.Add("IF NOT EXISTS (SELECT * FROM INFORMATION_SCHEMA.TABLE_CONSTRAINTS WHERE CONSTRAINT_NAME = 'FK_Arbeitshilfen_Ablage_Arbeitshilfen') BEGIN ALTER TABLE [dbo].[Arbeitshilfen_Ablage]  WITH CHECK ADD  CONSTRAINT [FK_Arbeitshilfen_Ablage_Arbeitshilfen] FOREIGN KEY([ID_Arbeitshilfen]) REFERENCES [dbo].[Arbeitshilfen] ([ID]) ON UPDATE CASCADE ON DELETE CASCADE END")
                mySQLQUeryList.Add("IF EXISTS (SELECT * FROM INFORMATION_SCHEMA.TABLE_CONSTRAINTS WHERE CONSTRAINT_NAME = 'FK_Arbeitshilfen_Ablage_Arbeitshilfen') BEGIN ALTER TABLE [dbo].[Arbeitshilfen_Ablage] CHECK CONSTRAINT [FK_Arbeitshilfen_Ablage_Arbeitshilfen] END")
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.0'")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            ' Steps up to 2.0.4 have no inner handler. A failure there reaches the outer Catch,
            ' which names the current sollVersion and skips every later step.
            sollVersion = "2.0.1"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                mySQLQUeryList.Add("IF Not EXISTS (SELECT * FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = 'LicVersion') BEGIN CREATE TABLE [dbo].[LicVersion]([ID] [int] IDENTITY(1,1) NOT NULL,[LizenzCheck] [nvarchar](50) NULL,[Lizenz] [nvarchar](50) NULL,[Version] [nvarchar](50) NULL,[AnzUser] [int] NULL,[AnzMdt] [int] NULL,[Ausgecheckt] [int] NULL,[Modul] [int] NULL,[Stand] [datetime] NULL, CONSTRAINT [PK_LicVersion] PRIMARY KEY CLUSTERED ( [ID] ASC )WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] END")
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.1'")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            sollVersion = "2.0.2"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                mySQLQUeryList.Add("IF Not EXISTS (SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = 'LicVersion' and COLUMN_NAME = 'Lizenznehmer') BEGIN Alter TABLE [dbo].[LicVersion] ADD [Lizenznehmer] [nvarchar](255) NULL END")
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.2'")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            sollVersion = "2.0.3"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                ' Adds ServerCheck, the column that setMD5Server fills from step 2.0.4 onward.
                mySQLQUeryList.Add("IF Not EXISTS (SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = 'Datenbank' and COLUMN_NAME = 'Erstellt_am') BEGIN ALter Table [Datenbank]  ADD [Erstellt_am] datetime END")
                mySQLQUeryList.Add("IF Not EXISTS (SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = 'Datenbank' and COLUMN_NAME = 'ServerCheck') BEGIN ALter Table [Datenbank]  ADD [ServerCheck] nvarchar(50) END")
                ' Takes the creation date from the database named IXLEREN, whatever database
                ' the connection string points to.
                mySQLQUeryList.Add("Update [Datenbank] set [Erstellt_am] = (SELECT create_date FROM sys.databases where Name = 'IXLEREN')")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            sollVersion = "2.0.4"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                ' Dropping and then recreating, as separate commands, gives the view its current
                ' definition whether or not it existed before.
                mySQLQUeryList.Add("DROP VIEW IF EXISTS dbo.View_IxleRen_Individuel")
                ' The WHERE on the left-joined Arbeitshilfen keeps rows whose match has Art 0 or
                ' NULL, and rows that have no match at all.
                mySQLQUeryList.Add("CREATE VIEW [dbo].[View_IxleRen_Individuel] AS SELECT a.ID, a.ParentID, a.Referenz, a.Titel, a.Nettorisiko, a.NA, a.Ja, a.Nein, a.[Stand am], a.[Wiederaufnahme am], a.[Wiederaufnahme durch], a.[Kontrolle am], a.[Kontrolle durch], a.Sichtbar, a.ArbeitshilfeID, a.isBold, a.NAVorhanden, a.KontrolleVorhanden, a.NettoRisikoVorhanden, a.RefParentID, a.RefTCMSAHID,b.istFreigegeben, a.ZF_J, a.ZF_N, a.Reihenfolge, a.istSchreibgeschuetzt,d.Dateiname,  d.Art FROM   dbo.TreeViewIxleRen AS a LEFT OUTER JOIN dbo.Arbeitshilfen_IxleRen AS b ON a.RefTCMSAHID = b.ID left outer Join Arbeitshilfen as d on a.RefParentID = d.ParentIDRef  where d.Art = 0 or d.Art is NULL ")
                UpdateTable_DBVersion(mySQLQUeryList)
                mySQLQUeryList.Clear()
                ' setMD5Server swallows its own errors, so the version stamp below runs even when
                ' the hash cannot be written.
                setMD5Server()
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.4'")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            sollVersion = "2.0.5"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                ' Replaces Reihenfolge with an nvarchar(max) column of the same name by adding a
                ' temporary column, dropping the old one and renaming the new one; the old values
                ' are not copied across.
                mySQLQUeryList.Add("  alter table [TreeViewIxleRen] add [Reihenfolge2] nvarchar(max);")
                mySQLQUeryList.Add("  alter table [TreeViewIxleRen] drop column [Reihenfolge];")
                mySQLQUeryList.Add(" EXEC sp_rename '[dbo].[TreeViewIxleRen].[Reihenfolge2]', 'Reihenfolge', 'COLUMN';")
                ' From this step on, a failed statement list shows a message and leaves DBUpdate
                ' at once. Neither the hash nor this step's version is written, and later steps
                ' wait for the next run.
                Try
                    UpdateTable_DBVersion(mySQLQUeryList)
                Catch ex As Exception
                    MsgBox($"Fehler beim DBUpdate:{ex.Message}")
                    Exit Sub
                End Try

                mySQLQUeryList.Clear()
                setMD5Server()
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.5'")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            sollVersion = "2.0.8"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                ' Uses three-part names, so this statement needs the database to be named
                ' IXLEREN.
                mySQLQUeryList.Add("IF NOT EXISTS (SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME='EmailServer' AND COLUMN_NAME = 'Intervall') BEGIN alter table [IXLEREN].[dbo].[EmailServer] add [Intervall] [smallint] END")
                mySQLQUeryList.Add("update [IXLEREN].[dbo].[EmailServer] Set [Intervall] = 0 where [Intervall] is null")
                mySQLQUeryList.Add("Update [Arbeitshilfen] set [einheit_ID] = 1 where [einheit_ID] is null")
                Try
                    UpdateTable_DBVersion(mySQLQUeryList)
                Catch ex As Exception
                    MsgBox($"Fehler beim DBUpdate:{ex.Message}")
                    Exit Sub
                End Try

                mySQLQUeryList.Clear()
                setMD5Server()
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.8'")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            sollVersion = "2.0.9"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                mySQLQUeryList.Add("IF NOT EXISTS (SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME='UserProfile' AND COLUMN_NAME = 'ArbeitshilfebearbeitenUebersicht') BEGIN alter table [IXLEREN].[dbo].[UserProfile] add [ArbeitshilfebearbeitenUebersicht] [bit] END")
                ' Sets the new flag to 0 on every row, not only on rows where the column was just
                ' added.
                mySQLQUeryList.Add("update [IXLEREN].[dbo].[UserProfile] Set [ArbeitshilfebearbeitenUebersicht] = 0")
                mySQLQUeryList.Add("update [IxleRen].[dbo].[UserProfile] set [IxleRenverwalten]=0 where [IxleRenverwalten] Is null")
                Try
                    UpdateTable_DBVersion(mySQLQUeryList)
                Catch ex As Exception
                    MsgBox($"Fehler beim DBUpdate 2.0.9: {ex.Message}")
                    Exit Sub
                End Try

                mySQLQUeryList.Clear()
                setMD5Server()
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.9'")
                UpdateTable_DBVersion(mySQLQUeryList)
            End If
            sollVersion = "2.0.12"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                ' These four statements change column sizes on EmailServer without any existence
                ' check.
                mySQLQUeryList.Add("alter table EmailServer alter column Betreff nvarchar(max)")
                mySQLQUeryList.Add("alter table EmailServer alter column Benutzername nvarchar(100)")
                mySQLQUeryList.Add("alter table EmailServer alter column Passwort nvarchar(100)")
                mySQLQUeryList.Add("alter table EmailServer alter column Emailabsender nvarchar(100)")
                mySQLQUeryList.Add("IF NOT EXISTS (SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME='UserProfile' AND COLUMN_NAME = 'WiederaufnahmeAendern') BEGIN alter table [IXLEREN].[dbo].[UserProfile] add [WiederaufnahmeAendern] [bit] END")
                mySQLQUeryList.Add("update [IXLEREN].[dbo].[UserProfile] Set [WiederaufnahmeAendern] = 0")
                Try
                    UpdateTable_DBVersion(mySQLQUeryList)
                Catch ex As Exception
                    MsgBox($"Fehler beim DBUpdate 2.0.12: {ex.Message}")
                    Exit Sub
                End Try

                mySQLQUeryList.Clear()
                setMD5Server()
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.12'")
                UpdateTable_DBVersion(mySQLQUeryList)
                ' From here on, the published version follows the step just applied.
                meineAktuelleServerVersion = sollVersion
            End If

            sollVersion = "2.0.13"
            If FormatVersionString(istVersion) < FormatVersionString(sollVersion) Then
                mySQLQUeryList.Clear()
                ' Adds Intervall to four tables and then sets it to 3 on every row of each.
                mySQLQUeryList.Add("Alter table [dbo].[Arbeitshilfen] add [Intervall] [INT]")
                mySQLQUeryList.Add("Alter table [dbo].[Arbeitshilfen_Edit_Arbeitsplatz] add [Intervall] [INT]")
                mySQLQUeryList.Add("Alter table [dbo].[Arbeitshilfen_historie] add [Intervall] [INT]")
                mySQLQUeryList.Add("Alter table [dbo].[TreeviewDateien] add [Intervall] [INT]")
                mySQLQUeryList.Add("update [dbo].[Arbeitshilfen] set [Intervall] = 3")
                mySQLQUeryList.Add("update [dbo].[Arbeitshilfen_Edit_Arbeitsplatz] set [Intervall] = 3")
                mySQLQUeryList.Add("update [dbo].[Arbeitshilfen_historie] set [Intervall] = 3")
                mySQLQUeryList.Add("update [dbo].[TreeviewDateien] set [Intervall] = 3")
                Try
                    UpdateTable_DBVersion(mySQLQUeryList)
                Catch ex As Exception
                    MsgBox($"Fehler beim DBUpdate 2.0.13: {ex.Message}")
                    Exit Sub
                End Try

                mySQLQUeryList.Clear()
                setMD5Server()
                mySQLQUeryList.Add("Update Datenbank set Version = '2.0.13'")
                UpdateTable_DBVersion(mySQLQUeryList)
                meineAktuelleServerVersion = sollVersion
            End If

        Catch ex As Exception
            ' The message names the step that was running, because sollVersion is set before each
            ' step's comparison.
            MsgBox($"Fehler beim Update der Datenbank Version: {sollVersion}. Bitte wenden Sie sich an den Support.")
        End Try
    End Sub
    ''' <summary>
    ''' Hashes the creation date of a database together with a fixed suffix and stores the result in
    ''' ServerCheck. Every error is swallowed, so DBUpdate carries on to its version stamp either
    ''' way.
    ''' </summary>
    Private Sub setMD5Server()
        Dim myConnString As String = My.Settings.IXLEREN_ConnectionString
        ' Looks up the database by the fixed name IXLEREN, not by the database in the
        ' connection string.
        Dim sSQL = "SELECT create_date FROM sys.databases where Name = 'IXLEREN'"
        Try
            Dim myDBVersion As DateTime
            Using conn As New SqlConnection(myConnString)
                conn.Open()
                Using SQLCMD As New SqlCommand(sSQL, conn)
                    SQLCMD.CommandText = sSQL
                    ' If no such database is listed, ExecuteScalar returns Nothing and
                    ' Convert.ToDateTime gives DateTime.MinValue, so a hash is still computed and
                    ' written.
                    myDBVersion = Convert.ToDateTime(SQLCMD.ExecuteScalar())
                End Using
                ' No WHERE clause, so every row of Datenbank receives the same hash.
                sSQL = "Update Datenbank set ServerCheck = @1"
                Using SQLCMD As New SqlCommand(sSQL, conn)
                    SQLCMD.CommandText = sSQL
                    SQLCMD.Parameters.Clear()
                    ' hh is the 12-hour clock with no AM/PM marker, and ':' stands for the current
                    ' culture's time separator. A time of 14:30:05 therefore enters the hash as
                    ' 02:30:05 under a culture that uses ':'.
                    SQLCMD.Parameters.AddWithValue("@1", modMD5.CalculateMD5(myDBVersion.ToString("dd.MM.yyyy hh:mm:ss") & "hllWlt"))
                    SQLCMD.ExecuteNonQuery()
                End Using
                If conn.State = ConnectionState.Open Then conn.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns True on every call and does no database access.
    ''' </summary>
    Public Function ServercheckOK() As Boolean
        Return True
    End Function
End Module
