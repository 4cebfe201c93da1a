Public Class StartTests

    Public Sub New()
        UseNewFolder()
    End Sub

    ' The run is watched by a timer on its own thread, which ticks while the splash screen waits
    ' for the main form as well as once the main form runs.
    <Fact>
    Public Sub StartShowsTheSplashScreenThenForm1AndSavesTheSettingsWhenForm1Closes()
        Dim seen As New List(Of String)
        Dim failure As Exception = Nothing
        Dim runner As New Thread(
            Sub()
                Dim watch As New System.Windows.Forms.Timer With {.Interval = 20}
                AddHandler watch.Tick,
                    Sub()
                        Dim open As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray()
                        For Each form In open
                            If Not seen.Contains(form.GetType().Name) Then seen.Add(form.GetType().Name)
                        Next
                        If open.Length = 1 AndAlso TypeOf open(0) Is Form1 Then open(0).Close()
                    End Sub
                ' Mono keeps a timer only on a thread that has a message queue already.
                Application.DoEvents()
                watch.Start()
                Try
                    Dim app = Global.GaltaVio.My.MyProject.Application
                    Global.GaltaVio.My.MySettings.Default.DefaultManufacturer = "saved on exit"
                    app.Run(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
                watch.Dispose()
            End Sub)
        runner.SetApartmentState(ApartmentState.STA)
        runner.Start()
        Assert.True(runner.Join(TimeSpan.FromSeconds(60)), "the run did not end after Form1 closed")
        Assert.Null(failure)
        Assert.Equal({"frmSplashScreen", "Form1"}, seen.ToArray())
        Assert.Equal("saved on exit", New Global.GaltaVio.My.MySettings().DefaultManufacturer)
    End Sub

End Class
