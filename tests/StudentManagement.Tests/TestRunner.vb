''' <summary>
''' Runs these tests with the NUnit console inside this process, so that, as at the program's own
''' start, the entry assembly's .config (src/App.config) holds the settings that My.Settings reads.
''' </summary>
Module TestRunner
    Function Main(args As String()) As Integer
        Dim tests = Reflection.Assembly.GetExecutingAssembly().Location
        Return NUnit.ConsoleRunner.Program.Main({tests, "--inprocess", "--domain=None", "--noresult"}.Concat(args).ToArray())
    End Function
End Module
