Partial Class Form1
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LLZZ As System.Windows.Forms.TextBox
    Friend WithEvents LL As System.Windows.Forms.TextBox
    Friend WithEvents FYL As System.Windows.Forms.TextBox
    Friend WithEvents NLZZ As System.Windows.Forms.TextBox
    Friend WithEvents NLDS As System.Windows.Forms.TextBox
    Friend WithEvents HB As System.Windows.Forms.TextBox
    Friend WithEvents MJZZ As System.Windows.Forms.TextBox
    Friend WithEvents MJDS As System.Windows.Forms.TextBox
    Friend WithEvents HP As System.Windows.Forms.TextBox
    Friend WithEvents TLZZ As System.Windows.Forms.TextBox
    Friend WithEvents TLDS As System.Windows.Forms.TextBox
    Friend WithEvents LL2 As System.Windows.Forms.TextBox
    Friend WithEvents TL2 As System.Windows.Forms.TextBox
    Friend WithEvents NL2 As System.Windows.Forms.TextBox
    Friend WithEvents JSL2 As System.Windows.Forms.TextBox
    Friend WithEvents XLZZ As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents JSL As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents LQ As System.Windows.Forms.TextBox
    Friend WithEvents LLDS As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LLDS = New System.Windows.Forms.TextBox
        Me.LLZZ = New System.Windows.Forms.TextBox
        Me.LL = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.FYL = New System.Windows.Forms.TextBox
        Me.NLZZ = New System.Windows.Forms.TextBox
        Me.NLDS = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.HB = New System.Windows.Forms.TextBox
        Me.MJZZ = New System.Windows.Forms.TextBox
        Me.MJDS = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.HP = New System.Windows.Forms.TextBox
        Me.TLZZ = New System.Windows.Forms.TextBox
        Me.TLDS = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.LL2 = New System.Windows.Forms.TextBox
        Me.TL2 = New System.Windows.Forms.TextBox
        Me.NL2 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.JSL2 = New System.Windows.Forms.TextBox
        Me.XLZZ = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.JSL = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.LQ = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "力量计算"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "当前力量点数"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "力量资质"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(167, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "力量"
        '
        'LLDS
        '
        Me.LLDS.Location = New System.Drawing.Point(92, 32)
        Me.LLDS.Name = "LLDS"
        Me.LLDS.Size = New System.Drawing.Size(64, 21)
        Me.LLDS.TabIndex = 4
        Me.LLDS.Text = ""
        '
        'LLZZ
        '
        Me.LLZZ.Location = New System.Drawing.Point(92, 57)
        Me.LLZZ.Name = "LLZZ"
        Me.LLZZ.Size = New System.Drawing.Size(64, 21)
        Me.LLZZ.TabIndex = 5
        Me.LLZZ.Text = ""
        '
        'LL
        '
        Me.LL.Location = New System.Drawing.Point(211, 32)
        Me.LL.Name = "LL"
        Me.LL.Size = New System.Drawing.Size(64, 21)
        Me.LL.TabIndex = 6
        Me.LL.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(171, 58)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "计算"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(227, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "清空"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "防御力计算"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(228, 133)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 23)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "清空"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(172, 133)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 23)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "计算"
        '
        'FYL
        '
        Me.FYL.Location = New System.Drawing.Point(227, 104)
        Me.FYL.Name = "FYL"
        Me.FYL.Size = New System.Drawing.Size(64, 21)
        Me.FYL.TabIndex = 15
        Me.FYL.Text = ""
        '
        'NLZZ
        '
        Me.NLZZ.Location = New System.Drawing.Point(92, 133)
        Me.NLZZ.Name = "NLZZ"
        Me.NLZZ.Size = New System.Drawing.Size(64, 21)
        Me.NLZZ.TabIndex = 14
        Me.NLZZ.Text = ""
        '
        'NLDS
        '
        Me.NLDS.Location = New System.Drawing.Point(92, 107)
        Me.NLDS.Name = "NLDS"
        Me.NLDS.Size = New System.Drawing.Size(64, 21)
        Me.NLDS.TabIndex = 13
        Me.NLDS.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(168, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "防御力"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "耐力资质"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "当前耐力点数"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "回避.灵巧计算"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(227, 232)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 23)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "清空"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(171, 232)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(56, 23)
        Me.Button6.TabIndex = 25
        Me.Button6.Text = "计算"
        '
        'HB
        '
        Me.HB.Location = New System.Drawing.Point(227, 176)
        Me.HB.Name = "HB"
        Me.HB.Size = New System.Drawing.Size(64, 21)
        Me.HB.TabIndex = 24
        Me.HB.Text = ""
        '
        'MJZZ
        '
        Me.MJZZ.Location = New System.Drawing.Point(92, 205)
        Me.MJZZ.Name = "MJZZ"
        Me.MJZZ.Size = New System.Drawing.Size(64, 21)
        Me.MJZZ.TabIndex = 23
        Me.MJZZ.Text = ""
        '
        'MJDS
        '
        Me.MJDS.Location = New System.Drawing.Point(92, 179)
        Me.MJDS.Name = "MJDS"
        Me.MJDS.Size = New System.Drawing.Size(64, 21)
        Me.MJDS.TabIndex = 22
        Me.MJDS.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(169, 183)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "回避"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "敏捷资质"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 184)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 16)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "当前敏捷点数"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(170, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 16)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "灵巧"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "HP计算"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(227, 292)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(56, 23)
        Me.Button7.TabIndex = 37
        Me.Button7.Text = "清空"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(171, 292)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(56, 23)
        Me.Button8.TabIndex = 36
        Me.Button8.Text = "计算"
        '
        'HP
        '
        Me.HP.Location = New System.Drawing.Point(227, 264)
        Me.HP.Name = "HP"
        Me.HP.Size = New System.Drawing.Size(64, 21)
        Me.HP.TabIndex = 35
        Me.HP.Text = ""
        '
        'TLZZ
        '
        Me.TLZZ.Location = New System.Drawing.Point(92, 292)
        Me.TLZZ.Name = "TLZZ"
        Me.TLZZ.Size = New System.Drawing.Size(64, 21)
        Me.TLZZ.TabIndex = 34
        Me.TLZZ.Text = ""
        '
        'TLDS
        '
        Me.TLDS.Location = New System.Drawing.Point(92, 265)
        Me.TLDS.Name = "TLDS"
        Me.TLDS.Size = New System.Drawing.Size(64, 21)
        Me.TLDS.TabIndex = 33
        Me.TLDS.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(178, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "HP"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "体力资质"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(12, 268)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 16)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "当前体力点数"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.Location = New System.Drawing.Point(14, 323)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 16)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "精神力计算"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(20, 344)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(256, 16)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "请分别输入当前力量，体力，耐力，心力点数"
        '
        'LL2
        '
        Me.LL2.Location = New System.Drawing.Point(24, 360)
        Me.LL2.Name = "LL2"
        Me.LL2.Size = New System.Drawing.Size(64, 21)
        Me.LL2.TabIndex = 40
        Me.LL2.Text = ""
        '
        'TL2
        '
        Me.TL2.Location = New System.Drawing.Point(90, 360)
        Me.TL2.Name = "TL2"
        Me.TL2.Size = New System.Drawing.Size(64, 21)
        Me.TL2.TabIndex = 41
        Me.TL2.Text = ""
        '
        'NL2
        '
        Me.NL2.Location = New System.Drawing.Point(154, 360)
        Me.NL2.Name = "NL2"
        Me.NL2.Size = New System.Drawing.Size(64, 21)
        Me.NL2.TabIndex = 42
        Me.NL2.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(21, 392)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "心力资质"
        '
        'JSL2
        '
        Me.JSL2.Location = New System.Drawing.Point(219, 360)
        Me.JSL2.Name = "JSL2"
        Me.JSL2.Size = New System.Drawing.Size(64, 21)
        Me.JSL2.TabIndex = 44
        Me.JSL2.Text = ""
        '
        'XLZZ
        '
        Me.XLZZ.Location = New System.Drawing.Point(78, 388)
        Me.XLZZ.Name = "XLZZ"
        Me.XLZZ.Size = New System.Drawing.Size(64, 21)
        Me.XLZZ.TabIndex = 45
        Me.XLZZ.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(156, 392)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 16)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "精神力"
        '
        'JSL
        '
        Me.JSL.Location = New System.Drawing.Point(218, 388)
        Me.JSL.Name = "JSL"
        Me.JSL.Size = New System.Drawing.Size(64, 21)
        Me.JSL.TabIndex = 47
        Me.JSL.Text = ""
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(227, 416)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(56, 23)
        Me.Button9.TabIndex = 49
        Me.Button9.Text = "清空"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(171, 416)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(56, 23)
        Me.Button10.TabIndex = 48
        Me.Button10.Text = "计算"
        '
        'LQ
        '
        Me.LQ.Location = New System.Drawing.Point(227, 200)
        Me.LQ.Name = "LQ"
        Me.LQ.Size = New System.Drawing.Size(64, 21)
        Me.LQ.TabIndex = 27
        Me.LQ.Text = ""
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 448)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(304, 32)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "  小编第一次做此类计算器有什么不足的地方还请大虾多多指教！"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(96, 464)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(176, 23)
        Me.LinkLabel1.TabIndex = 51
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://blog.163.com/cysaren"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(304, 485)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.JSL)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.XLZZ)
        Me.Controls.Add(Me.JSL2)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.NL2)
        Me.Controls.Add(Me.TL2)
        Me.Controls.Add(Me.LL2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.HP)
        Me.Controls.Add(Me.TLZZ)
        Me.Controls.Add(Me.TLDS)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.LQ)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.HB)
        Me.Controls.Add(Me.MJZZ)
        Me.Controls.Add(Me.MJDS)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.FYL)
        Me.Controls.Add(Me.NLZZ)
        Me.Controls.Add(Me.NLDS)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LL)
        Me.Controls.Add(Me.LLZZ)
        Me.Controls.Add(Me.LLDS)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(312, 512)
        Me.MinimumSize = New System.Drawing.Size(312, 512)
        Me.Name = "Form1"
        Me.Text = "召唤兽属性资质计算器（不同半圆制作）"
        Me.ResumeLayout(False)

    End Sub

End Class
