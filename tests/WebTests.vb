Imports System.Net
Imports System.Reflection

''' <summary>
''' Through IClassFixture, xUnit gives all tests in this class one shared StandInServer and disposes
''' it after the last test.
''' </summary>
Public Class WebTests
    Implements IClassFixture(Of StandInServer)

    ReadOnly server As StandInServer

    Sub New(server As StandInServer)
        Me.server = server
    End Sub

    ' Raises a control's event the way Windows Forms does, through its protected On... method.
    Private Shared Sub Raise(control As Object, method As String, e As EventArgs)
        ' The protected handler is found by name and invoked with e as its only argument, so tests
        ' can read Handled and SuppressKeyPress from that same object afterwards.
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    <Fact>
    Sub GoToPageShowsThePageNamedInTheAddressBox()
        Dim main As New Global.PADOBASRUB.PADOBASRUB()
        For Each page In {"anasayfa", "yardim"}
            main.AddressBox.Text = page
            main.GoToPage.PerformClick()
            ' The shown text must equal the served file pages.example/padobasrub/<name>.
            Assert.Equal(IO.File.ReadAllText(server.File("pages.example/padobasrub/" & page)), main.WebPages.Text)
        Next
        main.AddressBox.Text = "yok"
        main.GoToPage.PerformClick()
        Assert.StartsWith("Sayfa açılamadı: ", main.WebPages.Text)
        main.Dispose()
    End Sub

    <Fact>
    Sub EnterInTheAddressBoxOpensThePageAndOtherKeysDoNot()
        Dim main As New Global.PADOBASRUB.PADOBASRUB()
        main.AddressBox.Text = "haberler"
        Dim other As New KeyEventArgs(Keys.A)
        Raise(main.AddressBox, "OnKeyDown", other)
        Assert.Equal("", main.WebPages.Text)
        ' A key other than Enter loads no page and leaves the event unhandled.
        Assert.False(other.Handled)
        Dim enter As New KeyEventArgs(Keys.Return)
        Raise(main.AddressBox, "OnKeyDown", enter)
        Assert.Equal(IO.File.ReadAllText(server.File("pages.example/padobasrub/haberler")), main.WebPages.Text)
        Assert.True(enter.Handled)
        Assert.True(enter.SuppressKeyPress)
        main.Dispose()
    End Sub

    <Fact>
    Sub UpdateSaysSoWhenTheServerHasNoNewerVersion()
        ' An equal version, the same one with a trailing newline, and an older one must all count
        ' as no newer version.
        For Each version In {"1.0.0", "1.0.0" & vbLf, "0.9.0"}
            IO.File.WriteAllText(server.File("downloads.example/padobasrub-latest-version.txt"), version)
            Dim info As New InfoBox()
            Raise(info.ButtonLabel, "OnClick", EventArgs.Empty)
            Assert.Equal("Yeni bir sürüm bulunamadı.", info.Message.Text)
            info.Dispose()
        Next
    End Sub

    <Fact>
    Sub UpdateSaysSoWhenTheServerCannotBeReached()
        Dim proxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", 1)
        Dim info As New InfoBox()
        Try
            Raise(info.UpdateButton, "OnClick", EventArgs.Empty)
        Finally
            WebRequest.DefaultWebProxy = proxy
        End Try
        Assert.StartsWith("Güncelleme yapılamadı: ", info.Message.Text)
        info.Dispose()
    End Sub

    <Fact>
    Sub UpdateDownloadsANewerVersionWithTheCredentials()
        IO.File.WriteAllText(server.File("downloads.example/padobasrub-latest-version.txt"), "1.0.1")
        ' The running program's own file, as when it is started from the working folder.
        IO.File.WriteAllText("PADOBASRUB.exe", "eski")
        ' The file stays open while the update runs; afterwards the open stream still reads the
        ' old content while the path holds the new bytes, so the update must replace the file
        ' rather than write into it.
        Using running = IO.File.OpenRead("PADOBASRUB.exe")
            Dim info As New InfoBox()
            Raise(info.UpdateButton, "OnClick", EventArgs.Empty)
            Assert.Equal("Yeni sürüm indirildi.", info.Message.Text)
            Assert.Equal("eski", New StreamReader(running).ReadToEnd())
            info.Dispose()
        End Using
        ' A 401 and a 200 for the download show that the request was challenged and then sent
        ' again with the credentials.
        Assert.True(server.Saw("401 http://downloads.example/appstorage/files/PADOBASRUB.exe"))
        Assert.True(server.Saw("200 http://downloads.example/appstorage/files/PADOBASRUB.exe"))
        Assert.Equal(IO.File.ReadAllBytes(server.File("downloads.example/appstorage/files/PADOBASRUB.exe")),
                     IO.File.ReadAllBytes("PADOBASRUB.exe"))
    End Sub

End Class
