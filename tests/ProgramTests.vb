''' <summary>
''' Two checks run here. The first starts the application through its entry point on its own thread,
''' inspects and closes the main window once the message loop goes idle, and confirms that settings
''' were saved on shutdown. The second reads every Bitmap property of the resources class, first
''' with no culture and then with fr-FR.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub StartShowsTheCoverAndSavesSettingsWhenTheWindowCloses()
        Dim shown, saved As Boolean
        Dim failure As Exception = Nothing
        ' WinForms requires a single-threaded apartment, so the program gets its own STA thread.
        ' Any exception is stored in failure and asserted on the test thread.
        Dim program As New Thread(
            Sub()
                Try
                    AddHandler Global.My.MySettings.Default.SettingsSaving, Sub() saved = True
                    Dim closeWhenShown As EventHandler = Nothing
                    closeWhenShown =
                        Sub()
                            ' The handler removes itself first so that it runs only on the first
                            ' idle.
                            RemoveHandler Application.Idle, closeWhenShown
                            Dim window = Application.OpenForms(0)
                            shown = TypeOf window Is Form1 AndAlso window.Visible AndAlso window.BackgroundImage IsNot Nothing
                            window.Close()
                        End Sub
                    AddHandler Application.Idle, closeWhenShown
                    ' An empty argument array is passed as the entry point's single parameter.
                    GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Assert.True(program.Join(60000), "the program did not end when its window closed")
        Assert.Null(failure)
        Assert.True(shown, "the main window did not show the cover picture")
        Assert.True(saved, "My.Settings was not saved at shutdown")
    End Sub

    <Fact>
    Public Sub EachPictureLoadsByNameAlsoWithACultureSet()
        Dim pictures = GetType(Global.My.Resources.Resources).GetProperties().Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToArray()
        Assert.Equal(8, pictures.Length)
        Try
            For Each culture In {Nothing, New CultureInfo("fr-FR")}
                Global.My.Resources.Resources.Culture = culture
                For Each picture In pictures
                    Assert.IsType(Of Bitmap)(picture.GetValue(Nothing))
                Next
            Next
        Finally
            ' Resetting in Finally keeps fr-FR from leaking into other tests.
            Global.My.Resources.Resources.Culture = Nothing
        End Try
    End Sub
End Class
