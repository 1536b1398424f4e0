' Client-side proxy for a SOAP web service reached over HTTP. Each remote operation is exposed as
' a blocking method plus a Begin/End pair. All of them go through the base class's Invoke,
' BeginInvoke and EndInvoke, which serialize the arguments as document/literal wrapped XML and
' return the response parts as an object array. Two public fields carry SOAP headers: InputDSValue
' is written into the request of operations marked with it, and OutputDSValue is filled from the
' response of operations marked as outgoing. The class copies nothing between the two fields, so
' carrying a Token from one response into a later request is left to the caller.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eReport
''' <summary>
''' The binding name ties these methods to one binding of the service description.
''' DebuggerStepThrough makes the debugger step over the whole proxy rather than into these thin
''' wrappers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="eReportNeWSSoap", [Namespace]:="http://DorneFen.com/")>  _
Public Class eReportNeWS
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The framework fills this from the response header after each call whose method names this
    ''' field with Direction Out. CheckToken is the one operation that does not fill it. Because the
    ''' field lives on the instance, overlapping calls on one proxy overwrite each other's value.
    ''' </summary>
    Public OutputDSValue As OutputDS
    
    ''' <summary>
    ''' Serialized into the request header of CheckToken, GetCompanyData, GetQCLog, GetOperators,
    ''' SubmitXMLFile and SubmitXML, whose attributes name this field with the default inbound
    ''' direction. Version, CheckVersion and Login never send it.
    ''' </summary>
    Public InputDSValue As InputDS
    
    ''' <summary>
    ''' Resolves the endpoint once, at construction. An application setting keyed by this class's
    ''' full name wins; otherwise a local default address is used. Callers can still assign Url
    ''' afterwards to point one instance elsewhere.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Dim urlSetting As String = System.Configuration.ConfigurationSettings.AppSettings("eReportImport.eReport.eReportNeWS")
        ' AppSettings yields Nothing for a missing key, and that is the case that falls back to
        ' the default address.
        If (Not (urlSetting) Is Nothing) Then
            Me.Url = (urlSetting & "")
        Else
            Me.Url = "http://localhost/ereportnews/ereport.asmx"
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/Version", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Version() As String
        ' Invoke finds this method by the name passed here and reads its SOAP attributes, so the
        ' string must stay equal to the method name. The zero-length array, with upper bound -1,
        ' means the request body carries no parameters.
        Dim results() As Object = Me.Invoke("Version", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The asynchronous pair reaches the attributes of Version through the same name string, so the
    ''' same header handling applies to it. Renaming Version without updating these strings would
    ''' break both forms.
    ''' </summary>
    Public Function BeginVersion(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Version", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndVersion(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/CheckVersion", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckVersion(ByRef MinimumVersion As String, ByRef NewVersionURL As String) As Boolean
        ' Both ByRef strings are sent as in/out parts. The response array holds the Boolean return
        ' at index 0, followed by the out values in parameter order. That is why MinimumVersion
        ' reads index 1 and NewVersionURL reads index 2.
        Dim results() As Object = Me.Invoke("CheckVersion", New Object() {MinimumVersion, NewVersionURL})
        MinimumVersion = CType(results(1),String)
        NewVersionURL = CType(results(2),String)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin takes the strings ByVal because their updated values exist only once the call
    ''' finishes. EndCheckVersion hands them back through its own ByRef parameters, using the same
    ''' index layout.
    ''' </summary>
    Public Function BeginCheckVersion(ByVal MinimumVersion As String, ByVal NewVersionURL As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CheckVersion", New Object() {MinimumVersion, NewVersionURL}, callback, asyncState)
    End Function
    
    Public Function EndCheckVersion(ByVal asyncResult As System.IAsyncResult, ByRef MinimumVersion As String, ByRef NewVersionURL As String) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        MinimumVersion = CType(results(1),String)
        NewVersionURL = CType(results(2),String)
        Return CType(results(0),Boolean)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/Login", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Login(ByVal LoginName As String, ByVal Password As String, ByVal ClientVersion As String) As Boolean
        ' The three strings travel as plain body parameters, and only the Boolean at index 0 comes
        ' back as a result. Any other data the service returns for this call, including the Token
        ' field of the header, can arrive only through OutputDSValue.
        Dim results() As Object = Me.Invoke("Login", New Object() {LoginName, Password, ClientVersion})
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginLogin(ByVal LoginName As String, ByVal Password As String, ByVal ClientVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Login", New Object() {LoginName, Password, ClientVersion}, callback, asyncState)
    End Function
    
    Public Function EndLogin(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("InputDSValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/CheckToken", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckToken() As TokenResult
        ' Only the inbound header is declared here, so this call sends InputDSValue but leaves
        ' OutputDSValue holding whatever an earlier call received.
        Dim results() As Object = Me.Invoke("CheckToken", New Object(-1) {})
        Return CType(results(0),TokenResult)
    End Function
    
    Public Function BeginCheckToken(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CheckToken", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndCheckToken(ByVal asyncResult As System.IAsyncResult) As TokenResult
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),TokenResult)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("InputDSValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/GetCompanyData", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCompanyData(ByVal CompID As String, ByVal MonthYear As String) As DataSet1
        ' CompID and MonthYear pass through as strings with no checking or formatting, so the
        ' accepted format is decided entirely on the service side.
        Dim results() As Object = Me.Invoke("GetCompanyData", New Object() {CompID, MonthYear})
        Return CType(results(0),DataSet1)
    End Function
    
    Public Function BeginGetCompanyData(ByVal CompID As String, ByVal MonthYear As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCompanyData", New Object() {CompID, MonthYear}, callback, asyncState)
    End Function
    
    Public Function EndGetCompanyData(ByVal asyncResult As System.IAsyncResult) As DataSet1
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet1)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("InputDSValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/GetQCLog", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQCLog(ByVal FileID As Integer) As System.Data.DataSet
        ' The reply is deserialized into an untyped DataSet, so callers have to look tables and
        ' columns up by name.
        Dim results() As Object = Me.Invoke("GetQCLog", New Object() {FileID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetQCLog(ByVal FileID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetQCLog", New Object() {FileID}, callback, asyncState)
    End Function
    
    Public Function EndGetQCLog(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("InputDSValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/GetOperators", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOperators() As <System.Xml.Serialization.XmlArrayAttribute("Operators"), System.Xml.Serialization.XmlArrayItemAttribute("Operator", IsNullable:=false)> OperatorCode()
        ' The XmlArray attributes on the return type expect the array wrapped in an Operators
        ' element with one Operator element per entry. IsNullable false means entries are not
        ' written or read as nil elements.
        Dim results() As Object = Me.Invoke("GetOperators", New Object(-1) {})
        Return CType(results(0),OperatorCode())
    End Function
    
    Public Function BeginGetOperators(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetOperators", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndGetOperators(ByVal asyncResult As System.IAsyncResult) As OperatorCode()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OperatorCode())
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("InputDSValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/SubmitXMLFile", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitXMLFile(ByVal XMLFile64 As String) As SubmitXMLReturn
        ' The string goes into the body as a single parameter, so the whole value travels inside
        ' one SOAP request.
        Dim results() As Object = Me.Invoke("SubmitXMLFile", New Object() {XMLFile64})
        Return CType(results(0),SubmitXMLReturn)
    End Function
    
    Public Function BeginSubmitXMLFile(ByVal XMLFile64 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SubmitXMLFile", New Object() {XMLFile64}, callback, asyncState)
    End Function
    
    Public Function EndSubmitXMLFile(ByVal asyncResult As System.IAsyncResult) As SubmitXMLReturn
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SubmitXMLReturn)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("OutputDSValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("InputDSValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://DorneFen.com/SubmitXML", RequestNamespace:="http://DorneFen.com/", ResponseNamespace:="http://DorneFen.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitXML(ByVal FileName As String) As SubmitXMLReturn
        ' Unlike SubmitXMLFile, this sends only the FileName string rather than content. Both
        ' operations return the same SubmitXMLReturn shape, so their results can be handled by one
        ' code path.
        Dim results() As Object = Me.Invoke("SubmitXML", New Object() {FileName})
        Return CType(results(0),SubmitXMLReturn)
    End Function
    
    Public Function BeginSubmitXML(ByVal FileName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SubmitXML", New Object() {FileName}, callback, asyncState)
    End Function
    
    Public Function EndSubmitXML(ByVal asyncResult As System.IAsyncResult) As SubmitXMLReturn
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SubmitXMLReturn)
    End Function
End Class

''' <summary>
''' Header type for responses. Deriving from SoapHeader lets it be bound to a proxy field, and its
''' public fields are serialized as child elements in the declared namespace, with the root not
''' allowed to be nil.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://DorneFen.com/"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://DorneFen.com/", IsNullable:=false)>  _
Public Class OutputDS
    Inherits System.Web.Services.Protocols.SoapHeader
    
    Public Success As Boolean
    
    Public Message As String
    
    Public ErrCode As Integer
    
    Public Token As System.Guid
End Class

''' <summary>
''' A plain result type with no header role. XmlSerializer maps each public field to an element of
''' the same name, so renaming a field changes the wire contract.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://DorneFen.com/")>  _
Public Class SubmitXMLReturn
    
    Public FileID As Integer
    
    Public Status As String
    
    Public Key As Integer
    
    Public ErrorMsg As String
End Class

''' <summary>
''' One entry of the GetOperators reply. The field names double as element names, so Code and
''' Definition must match what the service emits.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://DorneFen.com/")>  _
Public Class OperatorCode
    
    Public Code As String
    
    Public Definition As String
End Class

''' <summary>
''' Same four fields as OutputDS, but a separate type because the proxy binds it to the request-side
''' field. The two are never converted into each other here, so forwarding Success, Message, ErrCode
''' or Token from a response means copying the fields by hand.
''' </summary>
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://DorneFen.com/", IsNullable:=false),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://DorneFen.com/")>  _
Public Class InputDS
    Inherits System.Web.Services.Protocols.SoapHeader
    
    Public Success As Boolean
    
    Public Message As String
    
    Public ErrCode As Integer
    
    Public Token As System.Guid
End Class
End Namespace
