''' <summary>
''' Clicking huoqu shows jiazai, hides both download buttons, then either navigates down.web to a
''' lookup URL built from url.Text when denglu is True, or shows down at the site's start page. The
''' download buttons hand dianxin or liantong, which this class never assigns, to Process.Start.
''' </summary>
Public Class index
    Public denglu As Boolean
    Public dianxin As String
    Public liantong As String

    Private Sub huoqu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles huoqu.Click
        jiazai.Visible = True
        dianxinxiazai.Visible = False
        liantongxiazai.Visible = False
        If denglu = True Then
            Huoqudizhi()
        Else
            ' The user logs in on the site's page; down.vb calls Huoqudizhi once a page says 登陆成功.
            down.Show()
            down.web.Navigate("http://wwww.beianx.com")
        End If
    End Sub

    Public Sub Huoqudizhi()
        ' EscapeDataString keeps characters such as & or ? inside the url parameter, so "a b"
        ' becomes "a%20b".
        down.web.Navigate("http://wwww.beianx.com/?url=" & Uri.EscapeDataString(url.Text))
    End Sub

    Private Sub dianxinxiazai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dianxinxiazai.Click
        Process.Start(dianxin)
    End Sub

    Private Sub liantongxiazai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liantongxiazai.Click
        Process.Start(liantong)
    End Sub
End Class
