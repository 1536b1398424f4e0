Imports System.IO

''' <summary>
''' Entry point of the test assembly. Settings.SaveSetting edits the entry assembly's config file,
''' and Mono reads the app settings only when there is an entry assembly; a test domain has none
''' until EnterProgram runs this Main once in it.
''' </summary>
Public Module Program
    Sub Main()
    End Sub

    Public Sub EnterProgram()
        If Reflection.Assembly.GetEntryAssembly Is Nothing Then
            AppDomain.CurrentDomain.ExecuteAssembly(GetType(Program).Assembly.Location)
        End If
    End Sub

    ''' <summary>
    ''' Runs a test that may save settings, then puts the config file back as it was.
    ''' </summary>
    Public Sub KeepingConfig(ByVal test As Action(Of String))
        EnterProgram()
        Dim cfg As String = Reflection.Assembly.GetEntryAssembly.Location & ".config"
        Dim original As String = File.ReadAllText(cfg)
        Try
            test(cfg)
        Finally
            File.WriteAllText(cfg, original)
        End Try
    End Sub

    ''' <summary>
    ''' Answers the next modal window that a click opens: a dialog or a message box.
    ''' </summary>
    Public Sub Answer(ByVal reply As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   reply(dialog)
                               End Sub
        timer.Start()
    End Sub

    Public Sub AnswerButton(ByVal text As String)
        Answer(Sub(d) d.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick())
    End Sub

    ''' <summary>
    ''' Answers a save or open file dialog with the given file.
    ''' </summary>
    Public Sub AnswerFile(ByVal fileName As String)
        Answer(Sub(d)
                   d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = fileName
                   d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub)
    End Sub
End Module
