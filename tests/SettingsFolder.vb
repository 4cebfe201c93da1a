''' <summary>
''' Gives each test that touches the settings a new, empty folder for them, so no test reads what
''' another test or an earlier run saved. Mono keeps user settings below XDG_DATA_HOME.
''' </summary>
Friend Module SettingsFolder
    Friend Sub UseNewFolder()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
    End Sub
End Module
