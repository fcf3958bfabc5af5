Public Class Form1

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a, b, c As Double
        ' Text converts to Double implicitly using the current culture; empty or non-numeric input
        ' throws, as in every calculate handler.
        b = LLDS.Text
        c = LLZZ.Text
        a = b * c
        LL.Text = CStr(a)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        LLDS.Text = ""
        LLZZ.Text = ""
        LL.Text = ""

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim a, b, c As Double
        b = NLDS.Text
        c = NLZZ.Text
        a = b * c
        FYL.Text = CStr(a)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        NLDS.Text = ""
        NLZZ.Text = ""
        FYL.Text = ""
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim a, b, c, d As Double
        c = MJDS.Text
        d = MJZZ.Text
        a = c * d
        ' Dexterity is 0.7 of evasion: 100 points at aptitude 1.5 give 150 evasion and 105
        ' dexterity.
        b = (d * c) * 0.7
        HB.Text = CStr(a)
        LQ.Text = CStr(b)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MJDS.Text = ""
        MJZZ.Text = ""
        LQ.Text = ""
        HB.Text = ""


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim a, b, c As Double
        b = TLDS.Text
        c = TLZZ.Text
        ' 50 points at aptitude 1.2 give 360 HP.
        a = (b * c) * 6
        HP.Text = CStr(a)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TLDS.Text = ""
        TLZZ.Text = ""
        HP.Text = ""

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim IA, IB, IC, ID, IE As Double
        IA = LL2.Text
        ID = TL2.Text
        IE = NL2.Text
        IB = JSL2.Text
        IC = XLZZ.Text
        ' Spirit adds a fifth of strength, stamina and endurance (LL2, TL2, NL2) to the 心力 points
        ' in JSL2, then scales by aptitude: (10 + 0.2 × 60) × 1.2 = 26.4.
        IA = (IB + 0.2 * (IA + IE + ID)) * IC
        JSL.Text = CStr(IA)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        LL2.Text = ""
        NL2.Text = ""
        TL2.Text = ""
        JSL2.Text = ""
        XLZZ.Text = ""
        JSL.Text = ""

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", "http://blog.163.com/cysaren")
        Else
            System.Diagnostics.Process.Start("http://blog.163.com/cysaren")
        End If
    End Sub
End Class
