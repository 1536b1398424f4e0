''' <summary>
''' Entry point of the test assembly. Settings.SaveSetting edits the entry assembly's config file,
''' and a test domain has no entry assembly until EnterProgram runs this Main once in it.
''' </summary>
Public Module Program
    Sub Main()
    End Sub

    Public Sub EnterProgram()
        If Reflection.Assembly.GetEntryAssembly Is Nothing Then
            AppDomain.CurrentDomain.ExecuteAssembly(GetType(Program).Assembly.Location)
        End If
    End Sub
End Module
