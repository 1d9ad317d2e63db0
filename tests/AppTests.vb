Imports System.IO
Imports Xunit

Public Class AppTests

    <Fact>
    Public Sub ResourcesAreEmbeddedWithTheirTypes()
        Assert.Equal(New System.Drawing.Size(200, 100), My.Resources.MyLogo.Size)
        Assert.Equal(File.ReadAllBytes("../../../../stubs/WebServer.txt"), My.Resources.WebServer)
        Assert.Equal(".", My.Resources.WebDev_WebServer40_exe)
    End Sub
End Class
