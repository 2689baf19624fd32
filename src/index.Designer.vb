<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class index
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.url = New System.Windows.Forms.TextBox()
        Me.huoqu = New System.Windows.Forms.Button()
        Me.jiazai = New System.Windows.Forms.Label()
        Me.dianxinxiazai = New System.Windows.Forms.Button()
        Me.liantongxiazai = New System.Windows.Forms.Button()
        Me.Tishi = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'url
        '
        Me.url.Location = New System.Drawing.Point(12, 12)
        Me.url.Name = "url"
        Me.url.Size = New System.Drawing.Size(360, 21)
        Me.url.TabIndex = 0
        '
        'huoqu
        '
        Me.huoqu.Location = New System.Drawing.Point(12, 39)
        Me.huoqu.Name = "huoqu"
        Me.huoqu.Size = New System.Drawing.Size(100, 23)
        Me.huoqu.TabIndex = 1
        Me.huoqu.Text = "获取下载地址"
        Me.huoqu.UseVisualStyleBackColor = True
        '
        'jiazai
        '
        Me.jiazai.AutoSize = True
        Me.jiazai.Location = New System.Drawing.Point(118, 44)
        Me.jiazai.Name = "jiazai"
        Me.jiazai.Size = New System.Drawing.Size(65, 12)
        Me.jiazai.TabIndex = 2
        Me.jiazai.Text = "正在加载..."
        Me.jiazai.Visible = False
        '
        'dianxinxiazai
        '
        Me.dianxinxiazai.Location = New System.Drawing.Point(12, 68)
        Me.dianxinxiazai.Name = "dianxinxiazai"
        Me.dianxinxiazai.Size = New System.Drawing.Size(100, 23)
        Me.dianxinxiazai.TabIndex = 3
        Me.dianxinxiazai.Text = "电信下载"
        Me.dianxinxiazai.UseVisualStyleBackColor = True
        Me.dianxinxiazai.Visible = False
        '
        'liantongxiazai
        '
        Me.liantongxiazai.Location = New System.Drawing.Point(118, 68)
        Me.liantongxiazai.Name = "liantongxiazai"
        Me.liantongxiazai.Size = New System.Drawing.Size(100, 23)
        Me.liantongxiazai.TabIndex = 4
        Me.liantongxiazai.Text = "网通下载"
        Me.liantongxiazai.UseVisualStyleBackColor = True
        Me.liantongxiazai.Visible = False
        '
        'index
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 103)
        Me.Controls.Add(Me.liantongxiazai)
        Me.Controls.Add(Me.dianxinxiazai)
        Me.Controls.Add(Me.jiazai)
        Me.Controls.Add(Me.huoqu)
        Me.Controls.Add(Me.url)
        Me.Name = "index"
        Me.Text = "CsdnFD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents url As System.Windows.Forms.TextBox
    Friend WithEvents huoqu As System.Windows.Forms.Button
    Friend WithEvents jiazai As System.Windows.Forms.Label
    Friend WithEvents dianxinxiazai As System.Windows.Forms.Button
    Friend WithEvents liantongxiazai As System.Windows.Forms.Button
    Friend WithEvents Tishi As System.Windows.Forms.ToolTip
End Class
