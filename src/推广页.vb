''' <summary>
''' Gives the user a set of buttons, each of which opens a fixed web address. Buttons 1, 2, 4, 5, 6
''' and 7 each pass a literal address string to Process.Start, which hands it to the shell, so the
''' system's default browser opens the page. Three of those addresses point to executable downloads.
''' Button3 shows the default instance of Form1 and then closes this form, in that order. The
''' handlers share no state, and none depends on another having run first.
''' </summary>
Public Class 推广页

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Url As String = "http://www.2345.com/?vallario"
        Process.Start(Url)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Url As String = "http://jifendownload.2345.cn/jifen_2345/2345Explorer_vallario.exe"
        Process.Start(Url)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Url As String = ("http://zhan.renren.com/syvadex?gid=3602888498034392294&checked=true")
        Process.Start(Url)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Url As String = "http://www.2345.com/help/rgg.htm"
        Process.Start(Url)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Url As String = "http://jifendownload.2345.cn/jifen_2345/2345Haozip_vallario.exe"
        Process.Start(Url)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim Url As String = "http://jifendownload.2345.cn/jifen_2345/2345chrome_vallario.exe"
        Process.Start(Url)
    End Sub
End Class
