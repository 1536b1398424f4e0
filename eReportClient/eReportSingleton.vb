''' <summary>
''' Holds process-wide shared state: one instance created on first use by GetInstance, plus a main
''' form and connection string kept in shared fields, which any code can read without an instance.
''' </summary>
Public Class eReportSingleton
    Private Shared myInstance As eReportSingleton
    Private Shared m_frmMain As System.Windows.Forms.Form

    ''' <summary>
    ''' The private constructor leaves GetInstance as the only way to create an instance.
    ''' </summary>
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Creates the single instance on first use; later calls return the same object.
    ''' </summary>
    Public Shared Function GetInstance() As eReportSingleton
        If myInstance Is Nothing Then
            myInstance = New eReportSingleton
        End If
        Return myInstance
    End Function

    Public Shared Property frmMain() As System.Windows.Forms.Form
        Get
            Return m_frmMain
        End Get
        Set(ByVal Value As System.Windows.Forms.Form)
            m_frmMain = Value
        End Set
    End Property
    Private Shared _connString
    ''' <summary>
    ''' Returns Nothing until a value has been assigned.
    ''' </summary>
    Public Shared Property ConnString() As String
        Get

            Return _connString
        End Get
        Set(ByVal Value As String)
            _connString = Value
        End Set
    End Property
End Class
