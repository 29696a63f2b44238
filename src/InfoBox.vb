Imports System.Net
Imports System.IO

Public Class InfoBox

    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles WindowControlBox.MouseDown
        If e.Button = MouseButtons.Left Then
            WindowControlBox.Capture = False
            ' Releasing mouse capture and sending WM_NCLBUTTONDOWN with HTCAPTION (2) makes
            ' Windows drag the form as if its title bar were grabbed.
            Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

    Private Sub CloseWindow_Click(sender As Object, e As EventArgs) Handles CloseWindow.Click
        Me.Close()
    End Sub

    Private Sub MinimizeWindow_Click(sender As Object, e As EventArgs) Handles MinimizeWindow.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub InfoBox_Load(sender As Object, e As EventArgs) Handles Me.Load
        VersionText.Text = Application.ProductVersion()
    End Sub

    Private Sub UpdateButton_Click(sender As Object, e As EventArgs) Handles UpdateButton.Click
        Dim uri As String = "http://downloads.example/padobasrub-latest-version.txt"
        Dim client As New WebClient
        Try
            Using sr As New StreamReader(client.OpenRead(uri))

                ' Version compares field by field, so 1.2.10 beats 1.2.9, and malformed text
                ' throws into the Catch below.
                If New Version(sr.ReadToEnd().Trim()) > New Version(Application.ProductVersion()) Then
                    client.Credentials = New NetworkCredential("updateuser", "<password>")
                    ' Çalışan programın üzerine yazmaz: yanına indirip adıyla yerine koyar, eskisi .eski olur
                    client.DownloadFile("http://downloads.example/appstorage/files/PADOBASRUB.exe", "PADOBASRUB.exe.yeni")
                    ' File.Replace needs an existing target, so a first install falls back to
                    ' Move.
                    If File.Exists("PADOBASRUB.exe") Then File.Replace("PADOBASRUB.exe.yeni", "PADOBASRUB.exe", "PADOBASRUB.exe.eski") Else File.Move("PADOBASRUB.exe.yeni", "PADOBASRUB.exe")
                    Message.Text = "Yeni sürüm indirildi."
                Else
                    Message.Text = "Yeni bir sürüm bulunamadı."
                End If
            End Using
        Catch ex As Exception
            Message.Text = "Güncelleme yapılamadı: " & ex.Message
        End Try

    End Sub

    Private Sub ButtonLabel_Click(sender As Object, e As EventArgs) Handles ButtonLabel.Click
        UpdateButton_Click(sender, e)
    End Sub
End Class
