''' <summary>
''' Runs the real entry point on its own STA thread and closes the first open form when the message
''' loop first goes idle, then checks that the run ended cleanly with a Form1 showing bg1 and that
''' settings were saved.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub MainWindowShowsBg1AndClosingSavesSettings()
        Dim saved As Boolean
        Dim mainWindow As Form = Nothing
        Dim failure As Exception = Nothing
        Dim closeMainWindow As EventHandler =
            Sub()
                ' Idle fires repeatedly, so the handler unhooks itself first and runs once.
                RemoveHandler Application.Idle, closeMainWindow
                ' Hooked only after the window is up, so only a save during shutdown sets the
                ' flag.
                AddHandler My.Settings.SettingsSaving, Sub() saved = True
                mainWindow = Application.OpenForms(0)
                mainWindow.Close()
            End Sub
        Dim ui As New Thread(
            Sub()
                Try
                    AddHandler Application.Idle, closeMainWindow
                    My.MyApplication.Main(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' WinForms needs a single-threaded apartment on its UI thread.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(60000), "Run did not end when the main window closed")
        Assert.Null(failure)
        Assert.IsType(Of Form1)(mainWindow)
        Assert.Equal(My.Resources.bg1.Size, mainWindow.BackgroundImage.Size)
        Assert.True(saved, "My.Settings was not saved at shutdown")
    End Sub
End Class
