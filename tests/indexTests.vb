''' <summary>
''' These xUnit tests click huoqu on the default index form and check which controls become visible
''' for each denglu value. The constructor shows index and Dispose closes down and index, so each
''' test starts from fresh default form instances.
''' </summary>
Public Class indexTests
    Implements IDisposable

    Private ReadOnly Forms As CsdnFD.My.MyProject.MyForms = CsdnFD.My.MyProject.Forms

    Public Sub New()
        Forms.index.Show()
    End Sub

    <Fact>
    Public Sub HuoquBeforeLoginShowsDown()
        Forms.index.denglu = False
        Forms.index.dianxinxiazai.Visible = True
        Forms.index.liantongxiazai.Visible = True
        Forms.index.huoqu.PerformClick()
        Assert.True(Forms.index.jiazai.Visible)
        Assert.False(Forms.index.dianxinxiazai.Visible)
        Assert.False(Forms.index.liantongxiazai.Visible)
        Assert.True(Forms.down.Visible)
    End Sub

    <Fact>
    Public Sub HuoquAfterLoginLeavesDownHidden()
        Forms.index.denglu = True
        ' The Huoqudizhi path navigates down.web but never calls Show, so down stays hidden.
        Forms.index.huoqu.PerformClick()
        Assert.True(Forms.index.jiazai.Visible)
        Assert.False(Forms.down.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.down.Close()
        Forms.index.Close()
    End Sub
End Class
