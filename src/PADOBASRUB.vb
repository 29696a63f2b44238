Imports System.IO
Imports System.Net

Public Class PADOBASRUB

    ' Pencere denetim kutusunda tutunup farenin sol düğmesi basılı tutulunca pencereyi taşır
    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Release the tool strip's mouse capture first so the caption drag can start.
            WindowControlBox.Capture = False
            ' WM_NCLBUTTONDOWN with HTCAPTION (2) makes Windows drag the borderless window as if
            ' its title bar were pressed.
            Dim msg As Message = Message.Create(Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    ' Pencereyi kapatır
    Private Sub CloseWindow_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        Me.Close()
    End Sub

    ' Pencereyi küçülür
    Private Sub MinimizeWindow_Click(sender As Object, e As EventArgs) Handles MinimizeWindow.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ' Sayfaya gitmek için 
    Private Sub GoToPage_Click(sender As Object, e As EventArgs) Handles GoToPage.Click
        Dim PageAddress As String = "http://pages.example/padobasrub/" + AddressBox.Text
        Dim MyBrowser As New WebClient() ' tarayıcı değişkeni
        Try
            Dim MyReader As StreamReader = New StreamReader(MyBrowser.OpenRead(PageAddress)) ' kaynak okuyucu
            ' Blocks the UI thread until the whole response is read.
            WebPages.Text = MyReader.ReadToEnd
            MyReader.Close() ' bağlantıyı bırakır; yoksa sonraki istekler bağlantı bekler
        Catch ex As WebException ' sayfa yok ya da sunucuya ulaşılamıyor
            WebPages.Text = "Sayfa açılamadı: " & ex.Message
        End Try
    End Sub

    ' enter'lı giriş
    Private Sub AddressBox_KeyDown(sender As Object, e As KeyEventArgs) Handles AddressBox.KeyDown
        If (e.KeyCode = Keys.Return) Then
            GoToPage_Click(sender, e)
            e.Handled = True
            ' Keeps Enter from reaching the text box, which would beep.
            e.SuppressKeyPress = True
        End If
    End Sub

    ' program hakkında iformasiyonlar
    Private Sub Info_Click(sender As Object, e As EventArgs) Handles Info.Click
        InfoBox.Show()
    End Sub

End Class
