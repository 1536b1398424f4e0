''' <summary>
''' Pairs a code value with its display text, where ToString returns the definition so list controls
''' show the text while Value returns the code.
''' </summary>
Public Class Code
    Private _sCode As String
    Private _sDefinition As String

    Public Sub New(ByVal sCode As String, ByVal sDefinition As String)
        _sCode = sCode
        _sDefinition = sDefinition
    End Sub

    Public Overrides Function ToString() As String
        Return _sDefinition
    End Function

    Public Function Value() As String
        Return _sCode
    End Function

    Public Function Definition() As String
        Return _sDefinition
    End Function
End Class
