Imports System.IO
Imports eReportImport.eReport

''' <summary>
''' Runs the eReportNeWS client against eReportService.Service in the same process. The service is
''' started before the calls and stopped in Finally.
''' </summary>
Public Class ServiceTests

    <Fact>
    Public Sub TheClientCallsEveryOperationOfTheStandInService()
        ' EnterProgram runs first so the client's settings are read with an entry assembly
        ' present.
        EnterProgram()
        eReportService.Service.Start()
        Try
            Dim ws As New eReportNeWS
            Assert.Equal("3.5.0", ws.Version())
            Dim minimum As String = "2.9.0", url As String = ""
            ' CheckVersion fills minimum and url through its arguments. A client asking with
            ' 2.9.0, below the 3.0.0 that comes back, gets False.
            Assert.False(ws.CheckVersion(minimum, url))
            Assert.Equal("3.0.0", minimum)
            Assert.EndsWith("/download.htm", url)

            Assert.False(ws.Login("operator1", "wrong", "3.5.0"))
            Assert.False(ws.OutputDSValue.Success)
            Assert.Equal("Unknown login name or wrong password", ws.OutputDSValue.Message)
            ' A random token is unknown to the service, so CheckToken fails and GetOperators
            ' returns nothing.
            ws.InputDSValue = New InputDS With {.Token = Guid.NewGuid()}
            Assert.Equal(TokenResult.Fail, ws.CheckToken())
            Assert.Empty(ws.GetOperators())
            Assert.Equal("Not logged in", ws.OutputDSValue.Message)

            Assert.True(ws.Login("operator1", "secret1", "3.5.0"))
            ' The token from the successful login is copied into InputDSValue, which the later
            ' calls send.
            ws.InputDSValue.Token = ws.OutputDSValue.Token
            Assert.Equal(TokenResult.OK, ws.CheckToken())
            Assert.Equal({"C100=Example Operating Co", "C200=Sample Petroleum LLC"}, ws.GetOperators().Select(Function(o) o.Code & "=" & o.Definition))

            Dim filing As String = ClientTests.SaveToFile(NETranslate.NE2XML(TranslateTests.SampleNE()))
            ' The filing is sent as Base64 text of the file's bytes.
            Dim submitted As SubmitXMLReturn = ws.SubmitXMLFile(Convert.ToBase64String(File.ReadAllBytes(filing)))
            Assert.Equal("Received", submitted.Status)
            Dim log As DataTable = ws.GetQCLog(submitted.FileID).Tables("tblQCLog")
            Assert.Equal("Read as a filing with 3 facilities", log.Rows(0)("QCMsg"))
            Dim company As DataSet1 = ws.GetCompanyData("C100", "11/2026")
            Assert.True(ws.OutputDSValue.Success)
            Assert.Equal(3, company.tblXMLFacility.Rows.Count)
            Assert.Equal("SWD-9", company.tblXMLFacility(0).FacID)

            Dim notFiling As String = Path.GetTempFileName()
            File.WriteAllText(notFiling, "not a filing")
            Dim byName As SubmitXMLReturn = ws.EndSubmitXML(ws.BeginSubmitXML(notFiling, Nothing, Nothing))
            ' FileIDs are given out in order, so the file sent by name gets the next one.
            Assert.Equal(submitted.FileID + 1, byName.FileID)
            Assert.StartsWith("Not read as a filing", ws.GetQCLog(byName.FileID).Tables("tblQCLog").Rows(0)("QCMsg"))
            ws.GetQCLog(99)
            Assert.Equal("No file is kept under FileID 99", ws.OutputDSValue.Message)
            ' No filing was received for this period, so the call must report a failure.
            ws.GetCompanyData("C100", "12/2026")
            Assert.False(ws.OutputDSValue.Success)
        Finally
            eReportService.Service.Stop()
        End Try
    End Sub

End Class
