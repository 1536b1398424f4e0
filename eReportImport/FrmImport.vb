' Moves well-report data between a database and XML files, and creates or clears the database that
' receives it. Import clears the typed dataset DsNE1, fills its six tables through the form's data
' adapters over the shared connection Conn, and writes the result to an XML file through SaveXML.
' Export reads an XML file into DsNE1 through OpenXML, copies each table into a fresh dataset with
' CopyTable, and sends the rows to the database through the same adapters. The connection string
' in the ConnString text box drives every database action. It is loaded at startup, written back
' to eReportSingleton when edited, and saved to the config file on request. ProgressMsg reports
' each step in both the status bar and the Msg text box.
Option Explicit On 
Imports eReportClient

Public Class FrmImport

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Lets the user edit the connection string in the standard data link dialog. The dialog is
    ''' preloaded with the text box value, and the edited string is then written back to the text
    ''' box and saved to the config file.
    ''' </summary>
    Private Sub cmdBuildConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuildConn.Click
        Dim objDataLinks As MSDASC.DataLinks = New MSDASC.DataLinksClass
        Dim objConn As ADODB.Connection = New ADODB.ConnectionClass
        Dim obj2 As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Dim strConn As String
        Dim byteCount As Short
        Dim strBuf As New System.Text.StringBuilder  'strbuf is of type StringBuilder

        Try
            objConn.ConnectionString = ConnString.Text
            ' PromptEdit edits the connection object in place, so the result is read back from
            ' objConn.ConnectionString rather than from a return value.
            objDataLinks.PromptEdit(objConn)

            'Strip "Provider=SQLOLEDB" from connection string
            If objConn.ConnectionString.Substring(0, 19) = "Provider=SQLOLEDB" Then
                'Strip SQLOLEDB provider from connection string
                strConn = objConn.ConnectionString.Substring(19)
            Else
                strConn = objConn.ConnectionString
            End If
            ConnString.Text = strConn

            ' Saving here uses the same setting key as cmdSaveConn and MenuCreateAccess, so
            ' whichever ran last sets the stored connection string.
            eReportClient.Settings.SaveSetting("Conn.ConnectionString", ConnString.Text)

        Catch ex As Exception
            MessageBox.Show("Err building connection string: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Imports all six tables from the database into DsNE1, then asks for a file and saves DsNE1 as
    ''' XML. A failure at any step stops the rest, and the Catch reports it with 100 percent so the
    ''' progress bar is hidden.
    ''' </summary>
    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        Try
            Msg.Text = ""

            'connection string from form
            Conn.ConnectionString = ConnString.Text
            Try
                ' The connection is opened once and stays open for all six fills. A data adapter
                ' leaves an already open connection open after Fill, so Finally is what closes it.
                Conn.Open()
            Catch ex As Exception
                Msg.Text = "Error opening database connection: " & Conn.ConnectionString & vbCrLf & ex.ToString
                ' Exit Sub still runs the Finally block. The connection is not open at this point,
                ' so only the cursor reset takes effect.
                Exit Sub
            End Try

            Msg.Text = "Connection Opened"
            Me.Cursor = Cursors.WaitCursor
            ' Clearing first means each count below is the number of rows from this import alone,
            ' not rows left from an earlier import or an opened XML file.
            DsNE1.Clear()
            'Import into dataset - select and fill
            DACompany.Fill(DsNE1.Company)
            ' The percentages 10, 30, 50, 70, 85 and 95 only move the progress bar. A value of 100
            ' or more, as in the final message, hides it instead.
            ProgressMsg("Company table imported " & DsNE1.Company.Rows.Count.ToString & " records", 10)

            DAProduction.Fill(DsNE1.Production)
            ProgressMsg("Production table imported " & DsNE1.Production.Rows.Count.ToString & " records", 30)

            DADisposal.Fill(DsNE1.Disposal)
            ProgressMsg("Disposal table imported " & DsNE1.Disposal.Rows.Count.ToString & " records", 50)

            DADisposalActivity.Fill(DsNE1.DisposalActivity)
            ProgressMsg("DisposalActivity table imported " & DsNE1.DisposalActivity.Rows.Count.ToString & " records", 70)

            DAInjection.Fill(DsNE1.Injection)
            ProgressMsg("Injection table imported " & DsNE1.Injection.Rows.Count.ToString & " records", 85)

            DAInjectionWells.Fill(DsNE1.InjectionWells)
            ProgressMsg("InjectionWells table imported " & DsNE1.InjectionWells.Rows.Count.ToString & " records", 95)

            'Save dataset to XML file
            SaveXML()

            'Done
            ProgressMsg("Import completed at " & _
                  System.DateTime.Now.ToShortDateString() & " " & _
                  System.DateTime.Now.ToShortTimeString, 100)

        Catch ex As Exception
            ' SaveXML rethrows its own failures, so a file write error also ends up here.
            ProgressMsg("Err in Import: " & ex.ToString, 100)
            Beep()
        Finally
            If Conn.State = ConnectionState.Open Then
                Conn.Close()
                Msg.Text += vbCrLf & "Connection Closed"
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    'Report progress to user
    Private Sub ProgressMsg(ByVal Description As String, _
                            ByVal PercentComplete As Short)
        If PercentComplete >= 100 Then
            StatusBar.Panels("Progress").Visible = False
        Else
            StatusBar.Panels("Progress").Visible = True
            StatusBar.Panels("Progress").ProgressBarInfo.Value = PercentComplete
        End If
        StatusBar.Panels("Msg").Text = Description
        Msg.Text += vbCrLf & Description
    End Sub

    ''' <summary>
    ''' Loads an XML file into DsNE1 and inserts its rows into the database table by table. A
    ''' Company failure stops the export. A failure in any later table is reported and the remaining
    ''' tables are still tried.
    ''' </summary>
    Private Sub CmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExport.Click
        Dim SourceDS As eReportImport.dsNE
        Dim DestDS As eReportImport.dsNE
        Dim i As Integer
        Try
            'Open data from an XML file - allow user to select file
            If Not OpenXML() Then
                ' Returning inside the Try still runs Finally, so a cancelled file dialog also
                ' logs the "Export ended" message.
                Return
            End If
            'copy the dataset in DsNE1 into a new temporary dataset
            SourceDS = DsNE1
            ' SourceDS refers to DsNE1 itself, not a copy. DestDS is a new, empty dataset that
            ' receives the copied rows.
            DestDS = New dsNE

            Msg.Text = ""
            Me.Cursor = Cursors.WaitCursor

            'connection string from form
            Conn.ConnectionString = ConnString.Text
            Try
                Conn.Open()
            Catch ex As Exception
                Msg.Text = "Error opening database connection: " & Conn.ConnectionString & vbCrLf & ex.ToString
                Exit Sub
            End Try

            Msg.Text = "Connection Opened"

            'Company
            Try
                ' CopyTable adds every row to the empty destination table, so each row is in the
                ' Added state and Update issues inserts for all of them. Update returns the number
                ' of rows written, which goes into the message.
                CopyTable(SourceDS.Company, DestDS.Company)
                i = DACompany.Update(DestDS.Company)
                ProgressMsg("Company table exported " & i.ToString & " records", 10)
            Catch ex As Exception
                ProgressMsg("Company table export error: " & ex.Message, 100)
                ' Exit Sub skips the remaining tables. Finally still closes the connection and
                ' logs the end time.
                Exit Sub
            End Try

            'Production
            Try
                CopyTable(SourceDS.Production, DestDS.Production)
                i = DAProduction.Update(DestDS.Production)
                ProgressMsg("Production table exported " & i.ToString & " records", 25)
            Catch ex As Exception
                ' No Exit Sub here or in the later tables, so the export continues with the next
                ' table after an error.
                ProgressMsg("Production table export error: " & ex.Message, 100)
            End Try

            'Disposal
            Try
                CopyTable(SourceDS.Disposal, DestDS.Disposal)
                i = DADisposal.Update(DestDS.Disposal)
                ProgressMsg("Disposal table exported " & i.ToString & " records", 40)
            Catch ex As Exception
                ProgressMsg("Disposal table export error: " & ex.Message, 100)
            End Try

            'DisposalActivity
            Try
                CopyTable(SourceDS.DisposalActivity, DestDS.DisposalActivity)
                i = DADisposalActivity.Update(DestDS.DisposalActivity)
                ProgressMsg("DisposalActivity table exported " & i.ToString & " records", 60)
            Catch ex As Exception
                ProgressMsg("DisposalActivity table export error: " & ex.Message, 100)
            End Try

            'Injection
            Try
                CopyTable(SourceDS.Injection, DestDS.Injection)
                i = DAInjection.Update(DestDS.Injection)
                ProgressMsg("Injection table exported " & i.ToString & " records", 70)
            Catch ex As Exception
                ProgressMsg("Injection table export error: " & ex.Message, 100)
            End Try

            'InjectionWells
            Try
                CopyTable(SourceDS.InjectionWells, DestDS.InjectionWells)
                i = DAInjectionWells.Update(DestDS.InjectionWells)
                ProgressMsg("InjectionWells table exported " & i.ToString & " records", 95)
            Catch ex As Exception
                ProgressMsg("InjectionWells table export error: " & ex.Message, 100)
            End Try

        Catch ex As Exception
            ProgressMsg("Err in Export: " & ex.ToString, 100)
            Beep()
        Finally
            'Done
            If Conn.State = ConnectionState.Open Then
                ' Finally closes the connection whether the export finished, hit a table error or
                ' failed to open. The end message with 100 hides the progress bar in every case.
                Conn.Close()
                Msg.Text += vbCrLf & "Connection Closed"
            End If
            ProgressMsg("Export ended at " & _
              System.DateTime.Now.ToShortDateString() & " " & _
              System.DateTime.Now.ToShortTimeString, 100)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Appends a new row to DestTable for each source row, copying values by column position rather
    ''' than by name. Both tables must have the same column order, and DestTable needs at least as
    ''' many columns as SourceTable, or the indexed assignment fails. An empty source adds nothing.
    ''' </summary>
    Public Sub CopyTable(ByVal SourceTable As DataTable, _
                         ByVal DestTable As DataTable)
        Dim drSource As DataRow
        Dim drDest As DataRow
        Dim i As Short
        For Each drSource In SourceTable.Rows
            drDest = DestTable.NewRow
            For i = 0 To SourceTable.Columns.Count - 1
                ' Copying by index also carries DBNull values across unchanged.
                drDest(i) = drSource(i)
            Next
            DestTable.Rows.Add(drDest)
        Next
    End Sub

    ''' <summary>
    ''' Takes the connection string kept in eReportSingleton. If that is empty, it falls back to the
    ''' string already set on Conn, so the box is never left blank when Conn has one.
    ''' </summary>
    Private Sub FrmImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnString.Text = eReportSingleton.ConnString
        If ConnString.Text = "" Then ConnString.Text = Conn.ConnectionString
    End Sub

    Private Sub ConnString_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnString.Validated
        ' Keeping eReportSingleton in step with the box lets the value carry over without saving
        ' it to the config file, which only cmdSaveConn and the other save calls do.
        eReportSingleton.ConnString = ConnString.Text
    End Sub

    ''' <summary>
    ''' Persists the current text box value under the "Conn.ConnectionString" setting and echoes it
    ''' in Msg. On failure the full exception text replaces the log.
    ''' </summary>
    Private Sub cmdSaveConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveConn.Click
        Try
            eReportClient.Settings.SaveSetting("Conn.ConnectionString", ConnString.Text)
            Msg.Text = "Database connection string written to config file at " & DateAndTime.Now.ToShortTimeString & vbCrLf & ConnString.Text
        Catch ex As Exception
            Msg.Text = "Error attempting to save connection string to config file: " & ex.ToString
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a target file and writes DsNE1 to it as UTF-8 XML. DsNE1 is first converted by
    ''' NETranslate.NE2XML into the eReportClient DataSet1 that the factory's SaveXML accepts.
    ''' </summary>
    Private Sub SaveXML()
        'Pass a dataset to the eReport class for writing to an XML file
        Dim w As System.Xml.XmlTextWriter
        Dim i As System.Windows.Forms.DialogResult
        Dim fn As String
        Dim SourceDS As eReportClient.DataSet1
        Dim oeR As New eReportClient.eReportFactory
        Try
            With SaveFileDialog1
                .Title = "XML Dataset File to Create"
                .FileName = fn
                .DefaultExt = "*.xml"
                .Filter = "XML Files (*.xml)|*.xml"
                .FilterIndex = 1
                i = .ShowDialog()
                ' Cancelling leaves the sub with no file written and no exception, so cmdImport
                ' still reports the import as completed.
                If i = DialogResult.Cancel Or i = DialogResult.Abort Or .FileName = "" Then
                    Exit Sub
                Else
                    fn = .FileName
                End If
            End With

            SourceDS = NETranslate.NE2XML(DsNE1)
            w = New System.Xml.XmlTextWriter(fn, System.Text.Encoding.UTF8)

            oeR.SaveXML(SourceDS, w)

            Msg.Text += vbCrLf & "XML File" & ": " & fn & " was saved."
            Beep()
        Catch ex As Exception
            ' Only the message is kept, with a "SaveXML: " prefix. Finally closes the writer
            ' whenever one was created, including after this throw.
            Throw New Exception("SaveXML: " & ex.Message)
        Finally
            If Not w Is Nothing Then w.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Lets the user pick an XML file, reads it through the factory into an eReportClient DataSet1,
    ''' and translates that into DsNE1 with NETranslate.XML2NE. It returns True only when all of
    ''' that succeeds. Read errors are shown in a message box and return False, so the export stops.
    ''' </summary>
    Private Function OpenXML() As Boolean
        'Read an XML file into a dataset through the eReport class
        Dim ds As eReportClient.DataSet1
        Dim fn As String
        Dim oeR As New eReportClient.eReportFactory
        Try
            With OpenFileDialog1
                If .ShowDialog() <> DialogResult.OK Then Return False
            End With
            ' A cancelled dialog or an empty name returns False. CmdExport then stops before opening
            ' the connection.
            If OpenFileDialog1.FileName = "" Then Return False
            fn = OpenFileDialog1.FileName

            oeR.OpenXML(ds, fn)
            ' The translation fills the form's shared DsNE1, which CmdExport then uses as its
            ' source.
            NETranslate.XML2NE(ds, DsNE1)
            Return True
        Catch ex As Exception
            MessageBox.Show("Err in OpenXML: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens the online documentation page through the shell, which hands the address to the
    ''' default handler. Any failure to start it is ignored silently.
    ''' </summary>
    Private Sub MnuOnline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuOnline.Click
        Dim oProcess As New System.Diagnostics.Process()
        oProcess.StartInfo.FileName = "http://www.regulator.example/eReportDoc.htm"
        oProcess.StartInfo.UseShellExecute = True
        Try
            oProcess.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After a Yes/No warning that defaults to No, deletes every row from the six data tables
    ''' through Conn. Each table's affected row count is logged, and any error stops the remaining
    ''' deletes.
    ''' </summary>
    Private Sub MenuClearDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClearDatabase.Click
        Dim x As DialogResult
        Dim cmd As OleDb.OleDbCommand
        Dim i As Integer
        Dim d As String
        Try
            x = MessageBox.Show("This command will delete all records from the database tables (Company, Disposal, DisposalActivity, Injection, InjectionWells and Production). Click <Yes> to proceed.", _
                                "Clear Database", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Warning, _
                                MessageBoxDefaultButton.Button2)
            If x = Windows.Forms.DialogResult.Yes Then
                Msg.Text = "Clearing Database"
                'Delete all records from the database tables
                'Use the delimiter for Access databases (Access specific SQL)
                If Conn.Provider.IndexOf("Jet OLEDB") > 0 Then d = "* " Else d = ""
                ' The connection is closed again in Finally.
                If Conn.State = ConnectionState.Closed Then Conn.Open()
                ' For a Jet provider the text becomes "DELETE * FROM Company". For other providers
                ' it is "DELETE FROM Company".
                cmd = New OleDb.OleDbCommand("DELETE " & d & "FROM Company", Conn)
                i = cmd.ExecuteNonQuery()
                Msg.Text += vbCrLf & "Deleted " & i.ToString & " Company records" & vbCrLf
                ' The same command object is reused for each table by changing only its text, and
                ' it stays bound to the open Conn.
                cmd.CommandText = "DELETE " & d & "FROM DisposalActivity"
                i = cmd.ExecuteNonQuery()
                Msg.Text += vbCrLf & "Deleted " & i.ToString & " DisposalActivity records" & vbCrLf
                cmd.CommandText = "DELETE " & d & "FROM Disposal"
                i = cmd.ExecuteNonQuery()
                Msg.Text += vbCrLf & "Deleted " & i.ToString & " Disposal records" & vbCrLf
                cmd.CommandText = "DELETE " & d & "FROM InjectionWells"
                i = cmd.ExecuteNonQuery()
                Msg.Text += vbCrLf & "Deleted " & i.ToString & " InjectionWells records" & vbCrLf
                cmd.CommandText = "DELETE " & d & "FROM Injection"
                i = cmd.ExecuteNonQuery()
                Msg.Text += vbCrLf & "Deleted " & i.ToString & " Injection records" & vbCrLf
                cmd.CommandText = "DELETE " & d & "FROM Production"
                i = cmd.ExecuteNonQuery()
                Msg.Text += vbCrLf & "Deleted " & i.ToString & " Production records" & vbCrLf
            End If
        Catch ex As Exception
            ' The error replaces the log, so the counts for tables already cleared are lost from
            ' view. Those deletes have still been done.
            Msg.Text = "Error deleting records from database tables: " & ex.ToString
        Finally
            ' Conn is closed here even if it was already open before this handler ran.
            If Conn.State = ConnectionState.Open Then Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a file name, replaces any existing file, and creates a new Jet database there with
    ''' the Company table and five tables described by the arrays below. The new connection string
    ''' is placed in the text box and saved to the config file.
    ''' </summary>
    Private Sub MenuCreateAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCreateAccess.Click
        Dim DatabaseName As String
        'shortcuts for flags on column properties
        Dim NullableType As ADOX.ColumnAttributesEnum = ADOX.ColumnAttributesEnum.adColNullable
        ' An attribute value of 0 leaves the nullable flag off, so Amended columns are created as
        ' required.
        Dim BooleanType As ADOX.ColumnAttributesEnum = 0
        'Define arrays for tables and column properties
        Dim Disposal(3, 2) As Object
        Dim DisposalActivity(4, 2) As Object
        Dim Injection(5, 2) As Object
        Dim InjectionWells(6, 2) As Object
        Dim Production(23, 2) As Object

        'Disposal table
        Disposal(0, 0) = "WellID" : Disposal(0, 1) = ADOX.DataTypeEnum.adVarWChar : Disposal(0, 2) = NullableType
        Disposal(1, 0) = "WellName" : Disposal(1, 1) = ADOX.DataTypeEnum.adVarWChar : Disposal(1, 2) = NullableType
        Disposal(2, 0) = "Amended" : Disposal(2, 1) = ADOX.DataTypeEnum.adBoolean : Disposal(2, 2) = BooleanType
        Disposal(3, 0) = "InjQuantity" : Disposal(3, 1) = ADOX.DataTypeEnum.adInteger : Disposal(3, 2) = NullableType

        'DisposalActivity table
        DisposalActivity(0, 0) = "WellID" : DisposalActivity(0, 1) = ADOX.DataTypeEnum.adVarWChar : DisposalActivity(0, 2) = NullableType
        DisposalActivity(1, 0) = "InjDate" : DisposalActivity(1, 1) = ADOX.DataTypeEnum.adDate : DisposalActivity(1, 2) = NullableType
        DisposalActivity(2, 0) = "InjPress" : DisposalActivity(2, 1) = ADOX.DataTypeEnum.adInteger : DisposalActivity(2, 2) = NullableType
        DisposalActivity(3, 0) = "AnnPress" : DisposalActivity(3, 1) = ADOX.DataTypeEnum.adInteger : DisposalActivity(3, 2) = NullableType
        DisposalActivity(4, 0) = "SurfPress" : DisposalActivity(4, 1) = ADOX.DataTypeEnum.adInteger : DisposalActivity(4, 2) = NullableType

        'Injection table
        Injection(0, 0) = "ProjectID" : Injection(0, 1) = ADOX.DataTypeEnum.adInteger : Injection(0, 2) = NullableType
        Injection(1, 0) = "ProjectName" : Injection(1, 1) = ADOX.DataTypeEnum.adVarWChar : Injection(1, 2) = NullableType
        Injection(2, 0) = "Amended" : Injection(2, 1) = ADOX.DataTypeEnum.adBoolean : Injection(2, 2) = BooleanType
        Injection(3, 0) = "WellsAI" : Injection(3, 1) = ADOX.DataTypeEnum.adInteger : Injection(3, 2) = NullableType
        Injection(4, 0) = "WellsSI" : Injection(4, 1) = ADOX.DataTypeEnum.adInteger : Injection(4, 2) = NullableType
        Injection(5, 0) = "WaterQty" : Injection(5, 1) = ADOX.DataTypeEnum.adInteger : Injection(5, 2) = NullableType

        'InjectionWells table
        InjectionWells(0, 0) = "ProjectID" : InjectionWells(0, 1) = ADOX.DataTypeEnum.adInteger : InjectionWells(0, 2) = NullableType
        InjectionWells(1, 0) = "WellID" : InjectionWells(1, 1) = ADOX.DataTypeEnum.adVarWChar : InjectionWells(1, 2) = NullableType
        InjectionWells(2, 0) = "WellName" : InjectionWells(2, 1) = ADOX.DataTypeEnum.adVarWChar : InjectionWells(2, 2) = NullableType
        InjectionWells(3, 0) = "InjPressDate" : InjectionWells(3, 1) = ADOX.DataTypeEnum.adDate : InjectionWells(3, 2) = NullableType
        InjectionWells(4, 0) = "TubingString" : InjectionWells(4, 1) = ADOX.DataTypeEnum.adInteger : InjectionWells(4, 2) = NullableType
        InjectionWells(5, 0) = "TubingCasing" : InjectionWells(5, 1) = ADOX.DataTypeEnum.adInteger : InjectionWells(5, 2) = NullableType
        InjectionWells(6, 0) = "LongString" : InjectionWells(6, 1) = ADOX.DataTypeEnum.adInteger : InjectionWells(6, 2) = NullableType

        'Production table
        Production(0, 0) = "Lease" : Production(0, 1) = ADOX.DataTypeEnum.adVarWChar : Production(0, 2) = NullableType
        Production(1, 0) = "Amended" : Production(1, 1) = ADOX.DataTypeEnum.adBoolean : Production(1, 2) = BooleanType
        Production(2, 0) = "FacilityName" : Production(2, 1) = ADOX.DataTypeEnum.adVarWChar : Production(2, 2) = NullableType
        Production(3, 0) = "OilWellsSI" : Production(3, 1) = ADOX.DataTypeEnum.adInteger : Production(3, 2) = NullableType
        Production(4, 0) = "OilWellsPR" : Production(4, 1) = ADOX.DataTypeEnum.adInteger : Production(4, 2) = NullableType
        Production(5, 0) = "DaysProdOil" : Production(5, 1) = ADOX.DataTypeEnum.adInteger : Production(5, 2) = NullableType
        Production(6, 0) = "BOM_Inv" : Production(6, 1) = ADOX.DataTypeEnum.adInteger : Production(6, 2) = NullableType
        Production(7, 0) = "OilProd" : Production(7, 1) = ADOX.DataTypeEnum.adInteger : Production(7, 2) = NullableType
        Production(8, 0) = "OilPurchaser" : Production(8, 1) = ADOX.DataTypeEnum.adVarWChar : Production(8, 2) = NullableType
        Production(9, 0) = "OilSold" : Production(9, 1) = ADOX.DataTypeEnum.adInteger : Production(9, 2) = NullableType
        Production(10, 0) = "OilAdj" : Production(10, 1) = ADOX.DataTypeEnum.adInteger : Production(10, 2) = NullableType
        Production(11, 0) = "OilAdjCode" : Production(11, 1) = ADOX.DataTypeEnum.adVarWChar : Production(11, 2) = NullableType
        Production(12, 0) = "EOM_Inv" : Production(12, 1) = ADOX.DataTypeEnum.adInteger : Production(12, 2) = NullableType
        Production(13, 0) = "WaterProd" : Production(13, 1) = ADOX.DataTypeEnum.adInteger : Production(13, 2) = NullableType
        Production(14, 0) = "WaterDispCode" : Production(14, 1) = ADOX.DataTypeEnum.adVarWChar : Production(14, 2) = NullableType
        Production(15, 0) = "WaterDispFacNo" : Production(15, 1) = ADOX.DataTypeEnum.adVarWChar : Production(15, 2) = NullableType
        Production(16, 0) = "GasWellsSI" : Production(16, 1) = ADOX.DataTypeEnum.adInteger : Production(16, 2) = NullableType
        Production(17, 0) = "GasWellsPR" : Production(17, 1) = ADOX.DataTypeEnum.adInteger : Production(17, 2) = NullableType
        Production(18, 0) = "DayProdGas" : Production(18, 1) = ADOX.DataTypeEnum.adInteger : Production(18, 2) = NullableType
        Production(19, 0) = "GasProd" : Production(19, 1) = ADOX.DataTypeEnum.adInteger : Production(19, 2) = NullableType
        Production(20, 0) = "GasSold" : Production(20, 1) = ADOX.DataTypeEnum.adInteger : Production(20, 2) = NullableType
        Production(21, 0) = "GasPurchaser" : Production(21, 1) = ADOX.DataTypeEnum.adVarWChar : Production(21, 2) = NullableType
        Production(22, 0) = "GasUsed" : Production(22, 1) = ADOX.DataTypeEnum.adInteger : Production(22, 2) = NullableType
        Production(23, 0) = "GasFlared" : Production(23, 1) = ADOX.DataTypeEnum.adInteger : Production(23, 2) = NullableType

        Try
            'Create a new, empty catalog
            Dim Cat As New ADOX.Catalog
            Dim Con As New ADODB.Connection
            Try
                With SaveFileDialog1
                    .Title = "Specify Access Database to Create"
                    .Filter = "Access Database (*.mdb)|*.mdb"
                    .FilterIndex = 1
                    .AddExtension = True
                    .DefaultExt = "mdb"

                    Dim i As System.Windows.Forms.DialogResult = .ShowDialog()
                    ' A cancelled dialog exits before any file is touched. Exit Sub from the
                    ' nested Try still sets Cat to Nothing in Finally.
                    If i = DialogResult.Cancel Or i = DialogResult.Abort Or .FileName = "" Then Exit Sub
                    DatabaseName = .FileName
                End With

                'Create the empty Access database
                If System.IO.File.Exists(DatabaseName) = True Then
                    Try
                        ' The old file is deleted so Cat.Create can make a new one. If the delete
                        ' fails, the user is told and nothing else is done.
                        System.IO.File.Delete(DatabaseName)
                    Catch ioex As System.IO.IOException
                        MessageBox.Show("Error deleting file: " & ioex.Message)
                        Exit Sub
                    Catch ex As Exception
                        MessageBox.Show("Error deleting file: " & ex.Message)
                        Exit Sub
                    End Try
                End If
                ConnString.Text = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DatabaseName & ";Jet OLEDB:Engine Type=5"
                ' Engine Type=5 in the connection string selects the Jet 4.0 file format for the
                ' new database.
                Cat.Create(ConnString.Text)
                Msg.Text = "Access Database Created: " & DatabaseName
                ' The string is saved before any tables exist, so a later table failure still
                ' leaves the config pointing at this file.
                eReportClient.Settings.SaveSetting("Conn.ConnectionString", ConnString.Text)

                Con.Open(ConnString.Text)
                ' Tables appended to the catalog are created in the database through this open
                ' connection.
                Cat.ActiveConnection = Con

                'Create the company table since it is referred to by all other tables
                Dim t As New ADOX.Table
                With t
                    .Name = "Company"
                    .Columns.Append("CompanyID", ADOX.DataTypeEnum.adVarWChar)
                    .Columns.Append("ReportPeriod", ADOX.DataTypeEnum.adVarWChar)
                    ' This Index variable i sits in a different block from the DialogResult i
                    ' declared in the dialog With block, so the two names do not clash.
                    Dim i As New ADOX.Index
                    With i
                        .Name = "CompanyPK"
                        .Columns.Append("CompanyID", ADOX.DataTypeEnum.adVarWChar)
                        ' CompanyID is the primary key, so duplicate or missing CompanyID values
                        ' will be refused when Company rows are written.
                        .PrimaryKey = True
                    End With
                    .Indexes.Append(i)
                End With
                Cat.Tables.Append(t)

                'Now repeat for each of the tables
                CreateAccessTable(Cat, "Disposal", Disposal)
                ' CreateAccessTable reports its own errors and returns normally, so a failure in
                ' one table does not stop the others from being created.
                CreateAccessTable(Cat, "DisposalActivity", DisposalActivity)
                CreateAccessTable(Cat, "Injection", Injection)
                CreateAccessTable(Cat, "InjectionWells", InjectionWells)
                CreateAccessTable(Cat, "Production", Production)

                Con.Close()
            Catch ex As Exception
                ' Con.Close above is skipped on this path.
                Msg.Text = "Error creating Access Database: " & ex.ToString
            Finally
                Cat = Nothing
            End Try

        Catch ex As Exception
            ' This outer Catch only sees failures in creating the Catalog or Connection objects.
            ' Errors after that are handled by the inner Catch.
            Msg.Text = "Error creating ADOX objects. This method requires ADOX 2.7 to be installed."
        End Try
    End Sub
    ''' <summary>
    ''' Builds one ADOX table from a column array and appends it to the catalog, which creates it in
    ''' the database. Rows 0 to GetUpperBound(0) of ColProp are read in order, so the table's column
    ''' order matches the array.
    ''' </summary>
    Private Sub CreateAccessTable(ByVal Cat As ADOX.Catalog, ByVal TableName As String, ByVal ColProp As Object(,))
        Dim Col As ADOX.Column
        Dim t As ADOX.Table
        Dim i As Integer
        Try
            t = New ADOX.Table
            With t
                .Name = TableName
                For i = 0 To ColProp.GetUpperBound(0)
                    Col = New ADOX.Column
                    Col.Name = CType(ColProp(i, 0), String)
                    Col.Type = CType(ColProp(i, 1), ADOX.DataTypeEnum)
                    ' Text columns get a size of 255. Other types keep the size their type
                    ' implies.
                    If Col.Type = ADOX.DataTypeEnum.adVarWChar Then Col.DefinedSize = 255
                    ' Attributes come from the array's third column, either adColNullable or 0 for
                    ' a required column.
                    Col.Attributes = CType(ColProp(i, 2), ADOX.ColumnAttributesEnum)
                    .Columns.Append(Col, ADOX.DataTypeEnum.adVarWChar)
                Next
            End With
            Cat.Tables.Append(t)
        Catch ex As Exception
            ' The error is logged and swallowed, and any columns built so far are discarded with
            ' the unappended table.
            Msg.Text += vbCrLf & "Error adding table " & TableName
        End Try
    End Sub
End Class
