Public Class down
    ''' <summary>
    ''' Holds the result block's text from the latest matching page and is overwritten on each one.
    ''' </summary>
    Dim ziyuanhtml As String
    Dim ziyuanname As String
    
    Private Sub web_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web.DocumentCompleted
        ' Until a page contains the login text, every completed page is checked for it.
        If index.denglu = False Then
            If web.Document.Body.OuterHtml.Contains("登陆成功") Then
                index.Huoqudizhi()
                ' The flag is set only after Huoqudizhi runs, so later completions take the result
                ' branch.
                index.denglu = True

            End If
        Else
            ' After login, pages outside this address prefix are ignored.
            If e.Url.ToString().StartsWith("http://wwww.beianx.com") Then
                ' Assumes the page has an element with the id jieguo.
                ziyuanhtml = web.Document.All.Item("jieguo").OuterText
                If ziyuanhtml.Contains("成功获取下载地址") Then
                    index.jiazai.Visible = False
                    ' The lookbehind takes the rest of the line after the label, so "资源名称：abc"
                    ' yields "abc", and a missing label gives an empty string.
                    ziyuanname = System.Text.RegularExpressions.Regex.Match(ziyuanhtml, "(?<=资源名称：).*").Value
                    If ziyuanname <> "" Then
                        index.Tishi.Show(ziyuanname, index.url, 5000)
                    End If
                    index.dianxin = System.Text.RegularExpressions.Regex.Match(ziyuanhtml, "(?<=电信下载地址：).*").Value
                    ' This handler only shows the button and never hides it.
                    If index.dianxin <> "" Then
                        index.dianxinxiazai.Visible = True
                    End If
                    index.liantong = System.Text.RegularExpressions.Regex.Match(ziyuanhtml, "(?<=网通下载地址：).*").Value
                    If index.liantong <> "" Then
                        index.liantongxiazai.Visible = True
                    End If
                ElseIf ziyuanhtml.Contains("没有找到ID") Then
                    index.Tishi.Show("没有找到相关资源，请检测下载地址是否正确", index.url, 5000)
                Else
                    index.Tishi.Show(ziyuanhtml, index.url, 5000)
                End If
            End If
        End If
    End Sub

    Private Sub web_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles web.NewWindow
        ' Cancelling stops any page from opening a separate window.
        e.Cancel = True
    End Sub

End Class
