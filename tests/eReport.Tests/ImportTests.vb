Imports System.IO
Imports System.Xml
Imports Mono.Data.Sqlite

''' <summary>
''' The jobs of the FrmImport window, clicked as a user would, every dialog answered.
''' </summary>
Public Class ImportTests

    ''' <summary>
    ''' Makes sure the program has an entry assembly, then shows a new FrmImport. DoEvents handles
    ''' the pending messages from showing it before the test reads any controls.
    ''' </summary>
    Private Shared Function OpenWindow() As FrmImport
        EnterProgram()
        Dim frm As New FrmImport
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Controls are looked up by name among the form's top-level controls, so these helpers break
    ''' if a control is renamed or moved into a container.
    ''' </summary>
    Private Shared Function Box(ByVal frm As Form) As TextBox
        Return frm.Controls("ConnString")
    End Function

    Private Shared Function Msg(ByVal frm As Form) As String
        Return frm.Controls("Msg").Text
    End Function

    Private Shared Sub Click(ByVal frm As Form, ByVal name As String)
        ' PerformClick raises Click as a user would. Any modal dialog it opens must be answered
        ' beforehand with Answer, AnswerButton or AnswerFile, or the call does not return.
        CType(frm.Controls(name), Button).PerformClick()
    End Sub

    Private Shared Function Setting(ByVal cfg As String) As String
        Dim doc As New XmlDocument
        doc.Load(cfg)
        ' SelectSingleNode returns Nothing when the key was never written, so reading Value then
        ' throws.
        Return doc.SelectSingleNode("/configuration/appSettings/add[@key='Conn.ConnectionString']/@value").Value
    End Function

    Private Shared Function NewFile(ByVal extension As String) As String
        ' A GUID name in the temp folder gives a path that does not exist yet, unlike
        ' GetTempFileName, which creates the file.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & extension)
    End Function

    ''' <summary>
    ''' Database > Create Access Database, answering the save dialog with a new file.
    ''' </summary>
    Private Shared Function CreateDatabase(ByVal frm As FrmImport) As String
        Dim db As String = NewFile(".mdb")
        ' The file answer is queued before the click because the click opens the save dialog
        ' modally.
        AnswerFile(db)
        ' This is the first menu's second item, so the index ties the helper to the menu order.
        frm.Menu.MenuItems(0).MenuItems(1).PerformClick()
        Return db
    End Function

    <Fact>
    Public Sub StartShowsTheSessionOrTheConfiguredConnectionString()
        ' Clearing the session value makes the window fall back to the configured string.
        eReportSingleton.ConnString = ""
        Using frm As FrmImport = OpenWindow()
            Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|eReport.mdb", Box(frm).Text)
            Box(frm).Text = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=session.mdb"
            ' ValidateChildren runs the box's validation, which is expected to copy its text into
            ' the session so the next window shows it.
            frm.ValidateChildren()
        End Using
        Using frm As FrmImport = OpenWindow()
            Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=session.mdb", Box(frm).Text)
        End Using
        ' The reset lets later tests start from the configured value again.
        eReportSingleton.ConnString = ""
    End Sub

    <Fact>
    Public Sub BuildConnectionStringTakesTheDialogsResult()
        KeepingConfig(Sub(cfg)
                          Using frm As FrmImport = OpenWindow()
                              Answer(Sub(dialog)
                                         ' The timer in Answer fills the dialog's ConnectionString
                                         ' box and accepts it while the click is blocked in the
                                         ' modal dialog.
                                         dialog.Controls("ConnectionString").Text = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/tmp/built.mdb"
                                         dialog.AcceptButton.PerformClick()
                                     End Sub)
                              Click(frm, "cmdBuildConn")
                              Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/tmp/built.mdb", Box(frm).Text)
                              ' The built string must also be saved to the config file.
                              Assert.Equal(Box(frm).Text, Setting(cfg))
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub SaveConnectionStringWritesTheConfigFile()
        KeepingConfig(Sub(cfg)
                          Using frm As FrmImport = OpenWindow()
                              Box(frm).Text = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/tmp/saved.mdb"
                              Click(frm, "cmdSaveConn")
                              Assert.Equal(Box(frm).Text, Setting(cfg))
                              ' The message only needs to start with this text; anything after it
                              ' is not checked.
                              Assert.StartsWith("Database connection string written to config file", Msg(frm))
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub CreateAccessDatabaseMakesTheSixTables()
        KeepingConfig(Sub(cfg)
                          Using frm As FrmImport = OpenWindow()
                              Dim db As String = CreateDatabase(frm)
                              ' The window builds the connection string from the chosen path and
                              ' appends Engine Type=5.
                              Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db & ";Jet OLEDB:Engine Type=5", Box(frm).Text)
                              Assert.Equal(Box(frm).Text, Setting(cfg))
                              Assert.Equal("Access Database Created: " & db, Msg(frm))
                              ' The created file is opened with the SQLite library, and its schema
                              ' is read from sqlite_master.
                              Using con As New SqliteConnection("Data Source=" & db)
                                  con.Open()
                                  Dim tables As New List(Of String)
                                  Using reader = New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name", con).ExecuteReader()
                                      While reader.Read()
                                          tables.Add(reader.GetString(0))
                                      End While
                                  End Using
                                  ' ORDER BY name returns the tables alphabetically, so the six
                                  ' names are compared as a sorted list.
                                  Assert.Equal({"Company", "Disposal", "DisposalActivity", "Injection", "InjectionWells", "Production"}, tables)
                                  Dim company As String = New SqliteCommand("SELECT sql FROM sqlite_master WHERE name = 'Company'", con).ExecuteScalar()
                                  Assert.Contains("PRIMARY KEY ([CompanyID])", company)
                              End Using
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub ExportImportAndClearMoveTheFilingThroughTheDatabase()
        KeepingConfig(Sub(cfg)
                          Using frm As FrmImport = OpenWindow()
                              ' The returned path is not needed; the call only points the window
                              ' at a fresh database.
                              CreateDatabase(frm)
                              ' The filing is the translate tests' sample, converted by NE2XML and
                              ' saved with SaveToFile.
                              Dim filing As String = ClientTests.SaveToFile(NETranslate.NE2XML(TranslateTests.SampleNE()))

                              AnswerFile(filing)
                              Click(frm, "CmdExport")
                              ' There is one count per table: DisposalActivity holds the sample's
                              ' two dated readings, and every other table holds one row.
                              For Each count As String In {"Company table exported 1 records", "Production table exported 1 records", "Disposal table exported 1 records",
                                                           "DisposalActivity table exported 2 records", "Injection table exported 1 records", "InjectionWells table exported 1 records"}
                                  Assert.Contains(count, Msg(frm))
                              Next
                              ' Cancelling the open dialog stops the export; the file chosen before is not read again.
                              frm.Controls("Msg").Text = ""
                              ' Msg was cleared, so any text after this click comes from the
                              ' cancelled export alone.
                              AnswerButton("Cancel")
                              Click(frm, "CmdExport")
                              Assert.DoesNotContain("Connection Opened", Msg(frm))

                              Dim written As String = NewFile(".xml")
                              AnswerFile(written)
                              Click(frm, "cmdImport")
                              ' cmdImport reads the database and writes it to the chosen XML file.
                              Assert.Contains("XML File: " & written & " was saved.", Msg(frm))
                              Dim ds As DataSet1 = Nothing
                              Call New eReportFactory().OpenXML(ds, written)
                              Dim back As New dsNE
                              NETranslate.XML2NE(ds, back)
                              ' The written file is read back and translated into a dsNE. Its
                              ' contents must match the sample, so export followed by import loses
                              ' no operator data.
                              Assert.Equal(TranslateTests.Contents(TranslateTests.SampleNE()), TranslateTests.Contents(back))

                              ' Yes confirms the prompt that the clear menu item shows.
                              AnswerButton("Yes")
                              ' The first menu's first item clears the tables.
                              frm.Menu.MenuItems(0).MenuItems(0).PerformClick()
                              Assert.Contains("Deleted 1 Company records", Msg(frm))
                              Assert.Contains("Deleted 2 DisposalActivity records", Msg(frm))
                              Assert.Contains("Deleted 1 Production records", Msg(frm))
                              AnswerFile(NewFile(".xml"))
                              Click(frm, "cmdImport")
                              ' Importing after the clear is expected to find no company records.
                              Assert.Contains("Company table imported 0 records", Msg(frm))
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub OnlineDocumentationIgnoresAFailureToLaunch()
        Using frm As FrmImport = OpenWindow()
            ' The second menu's first item opens the documentation; if launching it fails, the
            ' window must stay silent and leave Msg empty.
            frm.Menu.MenuItems(1).MenuItems(0).PerformClick()
            Assert.Equal("", Msg(frm))
        End Using
    End Sub

End Class
