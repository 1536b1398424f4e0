' Stand-in for the regulator's eReport web service, which can't be had here. It listens on this
' machine only and speaks SOAP 1.1 document/literal with the namespace, actions and headers of the
' client proxy eReportImport.eReport.eReportNeWS. Its answers come from the request and its own
' state: the settings in eReportService.exe.config, the tokens it issued and the files it keeps.
Imports System.Collections.Generic
Imports System.Configuration
Imports System.Net
Imports System.Threading

Public Class Service
    Private Const Ns As String = "http://DorneFen.com/"

    Private Shared _listener As HttpListener
    Private Shared _settings As KeyValueConfigurationCollection
    Private Shared ReadOnly _tokens As New HashSet(Of Guid)
    Private Shared ReadOnly _files As New List(Of Byte())

    ''' <summary>
    ''' Starts the service and waits until the process is stopped.
    ''' </summary>
    Public Shared Sub Main()
        Console.WriteLine("eReport stand-in service listening at " & Start())
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts listening at the Url setting and returns it.
    ''' </summary>
    Public Shared Function Start() As String
        _settings = ConfigurationManager.OpenExeConfiguration(GetType(Service).Assembly.Location).AppSettings.Settings
        Dim url As String = Setting("Url")
        _listener = New HttpListener
        _listener.Prefixes.Add(url.Substring(0, url.LastIndexOf("/"c) + 1))
        _listener.Start()
        Dim worker As New Thread(AddressOf Listen) With {.IsBackground = True}
        worker.Start()
        Return url
    End Function

    Public Shared Sub [Stop]()
        _listener.Close()
    End Sub

    Private Shared Function Setting(ByVal key As String) As String
        Return _settings(key).Value
    End Function

    Private Shared Sub Listen()
        While _listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = _listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Dim reply As Byte()
            Try
                Dim request As New XmlDocument
                request.Load(context.Request.InputStream)
                reply = Answer(request)
                context.Response.StatusCode = 200
            Catch ex As Exception
                reply = Envelope(Nothing, Sub(w)
                                              w.WriteStartElement("soap", "Fault", "http://schemas.xmlsoap.org/soap/envelope/")
                                              w.WriteElementString("faultcode", "soap:Server")
                                              w.WriteElementString("faultstring", ex.Message)
                                              w.WriteEndElement()
                                          End Sub)
                context.Response.StatusCode = 500
            End Try
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(reply, 0, reply.Length)
            context.Response.Close()
        End While
    End Sub

    ''' <summary>
    ''' The OutputDS header of an answer.
    ''' </summary>
    Private Class Header
        Public Success As Boolean = True
        Public Message As String = ""
        Public ErrCode As Integer
        Public Token As Guid
    End Class

    Private Shared Function Answer(ByVal request As XmlDocument) As Byte()
        Dim call_ As XmlElement = request.SelectSingleNode("/*[local-name()='Envelope']/*[local-name()='Body']/*")
        Dim arg = Function(name As String) As String
                      Dim node As XmlNode = call_.SelectSingleNode("*[local-name()='" & name & "']")
                      Return If(node Is Nothing, "", node.InnerText)
                  End Function
        Dim tokenNode As XmlNode = request.SelectSingleNode("/*[local-name()='Envelope']/*[local-name()='Header']/*[local-name()='InputDS']/*[local-name()='Token']")
        Dim loggedIn As Boolean = tokenNode IsNot Nothing AndAlso _tokens.Contains(New Guid(tokenNode.InnerText))
        Dim header As New Header
        Dim result As Action(Of XmlWriter)
        Dim operation As String = call_.LocalName

        Select Case operation
            Case "Version"
                result = Sub(w) w.WriteElementString("VersionResult", Ns, Setting("Version"))
            Case "CheckVersion"
                Dim meets As Boolean = New Version(arg("MinimumVersion")) >= New Version(Setting("MinimumVersion"))
                result = Sub(w)
                             w.WriteElementString("CheckVersionResult", Ns, XmlConvert.ToString(meets))
                             w.WriteElementString("MinimumVersion", Ns, Setting("MinimumVersion"))
                             w.WriteElementString("NewVersionURL", Ns, Setting("DownloadURL"))
                         End Sub
            Case "Login"
                Dim ok As Boolean = Array.IndexOf(Setting("Users").Split(";"c), arg("LoginName") & ":" & arg("Password")) >= 0
                If ok Then
                    header.Token = Guid.NewGuid()
                    _tokens.Add(header.Token)
                Else
                    Refuse(header, 1, "Unknown login name or wrong password")
                End If
                result = Sub(w) w.WriteElementString("LoginResult", Ns, XmlConvert.ToString(ok))
            Case "CheckToken"
                header = Nothing
                result = Sub(w) w.WriteElementString("CheckTokenResult", Ns, If(loggedIn, "OK", "Fail"))
            Case Else
                If Not loggedIn Then
                    Refuse(header, 2, "Not logged in")
                Else
                    header.Token = New Guid(tokenNode.InnerText)
                End If
                result = Operate(operation, arg, header)
        End Select

        Return Envelope(header, Sub(w)
                                    w.WriteStartElement(operation & "Response", Ns)
                                    result(w)
                                    w.WriteEndElement()
                                End Sub)
    End Function

    Private Shared Sub Refuse(ByVal header As Header, ByVal errCode As Integer, ByVal message As String)
        header.Success = False
        header.ErrCode = errCode
        header.Message = message
    End Sub

    ''' <summary>
    ''' The operations that need a login; without one they answer empty.
    ''' </summary>
    Private Shared Function Operate(ByVal operation As String, ByVal arg As Func(Of String, String), ByVal header As Header) As Action(Of XmlWriter)
        Select Case operation
            Case "SubmitXMLFile", "SubmitXML"
                Dim fileID As Integer
                Dim errorMsg As String = ""
                If header.Success Then
                    Try
                        Keep(If(operation = "SubmitXML", File.ReadAllBytes(arg("FileName")), Convert.FromBase64String(arg("XMLFile64"))), fileID)
                    Catch ex As Exception
                        errorMsg = ex.Message
                        Refuse(header, 3, "File not received")
                    End Try
                End If
                Return Sub(w)
                           w.WriteStartElement(operation & "Result", Ns)
                           w.WriteElementString("FileID", Ns, fileID.ToString)
                           w.WriteElementString("Status", Ns, If(fileID > 0, "Received", "Refused"))
                           w.WriteElementString("Key", Ns, fileID.ToString)
                           w.WriteElementString("ErrorMsg", Ns, errorMsg)
                           w.WriteEndElement()
                       End Sub
            Case "GetQCLog"
                Dim log As New DataSet1
                If header.Success Then QCLog(CInt(arg("FileID")), log, header)
                Return Sub(w) WriteDataSet(w, "GetQCLogResult", log)
            Case "GetCompanyData"
                Dim found As DataSet1 = Nothing
                If header.Success Then
                    For fileID As Integer = 1 To _files.Count
                        Dim ds As DataSet1 = Read(fileID)
                        If ds IsNot Nothing AndAlso ds.tblXMLCompany.Rows.Count > 0 AndAlso ds.tblXMLFacility.Rows.Count > 0 AndAlso
                           eReportFactory.CheckNull(ds.tblXMLCompany.Rows(0)("CompID"), "") = arg("CompID") AndAlso
                           eReportFactory.CheckNull(ds.tblXMLFacility.Rows(0)("FacReportPeriod"), "") = arg("MonthYear") Then found = ds
                    Next
                    If found Is Nothing Then Refuse(header, 4, "No filing is kept for company " & arg("CompID") & " and period " & arg("MonthYear"))
                End If
                Return Sub(w) WriteDataSet(w, "GetCompanyDataResult", If(found, New DataSet1))
            Case "GetOperators"
                Dim operators As String() = If(header.Success, Setting("Operators").Split(";"c), New String() {})
                Return Sub(w)
                           w.WriteStartElement("Operators", Ns)
                           For Each op As String In operators
                               w.WriteStartElement("Operator", Ns)
                               w.WriteElementString("Code", Ns, op.Split("="c)(0))
                               w.WriteElementString("Definition", Ns, op.Split("="c)(1))
                               w.WriteEndElement()
                           Next
                           w.WriteEndElement()
                       End Sub
            Case Else
                Throw New InvalidOperationException("Unknown operation " & operation)
        End Select
    End Function

    Private Shared Sub Keep(ByVal content As Byte(), ByRef fileID As Integer)
        SyncLock _files
            _files.Add(content)
            fileID = _files.Count
        End SyncLock
    End Sub

    ''' <summary>
    ''' A kept file read as a filing, or Nothing when it is not one.
    ''' </summary>
    Private Shared Function Read(ByVal fileID As Integer, Optional ByRef problem As String = "") As DataSet1
        Dim fn As String = Path.GetTempFileName()
        Try
            File.WriteAllBytes(fn, _files(fileID - 1))
            Dim ds As DataSet1 = Nothing
            Call New eReportFactory().OpenXML(ds, fn)
            Return ds
        Catch ex As Exception
            problem = ex.Message
            Return Nothing
        Finally
            File.Delete(fn)
        End Try
    End Function

    Private Shared Sub QCLog(ByVal fileID As Integer, ByVal log As DataSet1, ByVal header As Header)
        Dim row As DataRow = log.tblQCLog.NewRow
        row("ErrID") = 1
        row("FileID") = fileID
        row("QCGroup") = "File"
        Dim problem As String = ""
        If fileID < 1 OrElse fileID > _files.Count Then
            row("QCMsg") = "No file is kept under FileID " & fileID
            row("QCSeverity") = "Error"
            Refuse(header, 5, row("QCMsg"))
        Else
            Dim ds As DataSet1 = Read(fileID, problem)
            If ds Is Nothing Then
                row("QCMsg") = "Not read as a filing: " & problem
                row("QCSeverity") = "Error"
            Else
                row("QCMsg") = "Read as a filing with " & ds.tblXMLFacility.Rows.Count & " facilities"
                row("QCSeverity") = "Info"
            End If
        End If
        log.tblQCLog.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' A DataSet as a web service returns it: its schema, then its rows as a diffgram.
    ''' </summary>
    Private Shared Sub WriteDataSet(ByVal w As XmlWriter, ByVal name As String, ByVal ds As DataSet)
        w.WriteStartElement(name, Ns)
        ds.WriteXmlSchema(w)
        ds.WriteXml(w, XmlWriteMode.DiffGram)
        w.WriteEndElement()
    End Sub

    Private Shared Function Envelope(ByVal header As Header, ByVal body As Action(Of XmlWriter)) As Byte()
        Dim stream As New MemoryStream
        Using w As XmlWriter = XmlWriter.Create(stream, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", "http://schemas.xmlsoap.org/soap/envelope/")
            If header IsNot Nothing Then
                w.WriteStartElement("soap", "Header", "http://schemas.xmlsoap.org/soap/envelope/")
                w.WriteStartElement("OutputDS", Ns)
                w.WriteElementString("Success", Ns, XmlConvert.ToString(header.Success))
                w.WriteElementString("Message", Ns, header.Message)
                w.WriteElementString("ErrCode", Ns, header.ErrCode.ToString)
                w.WriteElementString("Token", Ns, header.Token.ToString)
                w.WriteEndElement()
                w.WriteEndElement()
            End If
            w.WriteStartElement("soap", "Body", "http://schemas.xmlsoap.org/soap/envelope/")
            body(w)
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        Return stream.ToArray()
    End Function
End Class
