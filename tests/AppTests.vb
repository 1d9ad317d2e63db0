''' <summary>
''' Checks that the embedded resources come back with the expected types and contents, and that
''' running the application opens MainForm and saves settings when it shuts down.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub ResourcesAreEmbeddedWithTheirTypes()
        Assert.Equal(New System.Drawing.Size(200, 100), My.Resources.MyLogo.Size)
        Assert.Equal(File.ReadAllBytes("../../../../stubs/WebServer.txt"), My.Resources.WebServer)
        Assert.Equal(".", My.Resources.WebDev_WebServer40_exe)
    End Sub

    <Fact>
    Public Sub StartsWithMainFormAndSavesSettingsOnShutdown()
        Dim saved As Boolean = False, shown As Form = Nothing
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        ' Idle fires once the message loop is running, so closing the main form here ends Run and
        ' keeps the test from blocking.
        AddHandler Application.Idle, Sub(sender, e)
                                         shown = My.Application.ApplicationContext.MainForm
                                         shown.Close()
                                     End Sub
        My.Application.Run(New String() {})
        Assert.IsType(Of MainForm)(shown)
        Assert.True(saved)
    End Sub
End Class
