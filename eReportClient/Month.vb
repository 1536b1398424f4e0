''' <summary>
''' Pairs a month name with its number, where ToString returns the name for display and Value
''' returns the number.
''' </summary>
Public Class Month
    Private _sMonth As String
    Private _iMonth As Short

    Public Sub New(ByVal sMonth As String, ByVal iMonth As Short)
        _sMonth = sMonth
        _iMonth = iMonth
    End Sub

    Public Overrides Function ToString() As String
        Return _sMonth
    End Function

    Public Function Value() As Short
        Return _iMonth
    End Function
End Class
