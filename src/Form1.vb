''' <summary>
''' Turns numbers typed into text boxes into derived stats. Each calculate button reads a points box
''' and an aptitude box, multiplies them, scales the product where that stat needs it, and writes
''' the result into an output box. Each stat has a matching clear button that empties the boxes its
''' calculate handler reads and writes. The handlers share no state beyond the form's controls, so
''' they can be clicked in any order. Main runs the form as the application's message loop, and a
''' link label opens a web page.
''' </summary>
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
        Dim strength, points, aptitude As Double
        ' Text converts to Double implicitly using the current culture; empty or non-numeric input
        ' throws, as in every calculate handler.
        points = LLDS.Text
        aptitude = LLZZ.Text
        ' Strength is the plain product with no scaling: 20 points at aptitude 1.5 give 30.
        strength = points * aptitude
        LL.Text = CStr(strength)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Clearing touches only the strength boxes and leaves every other stat's inputs intact.
        LLDS.Text = ""
        LLZZ.Text = ""
        LL.Text = ""

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim defence, points, aptitude As Double
        points = NLDS.Text
        aptitude = NLZZ.Text
        ' Defence uses the same unscaled product as strength, reading NLDS and NLZZ and writing
        ' FYL.
        defence = points * aptitude
        FYL.Text = CStr(defence)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        NLDS.Text = ""
        NLZZ.Text = ""
        FYL.Text = ""
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim evasion, dexterity, points, aptitude As Double
        points = MJDS.Text
        aptitude = MJZZ.Text
        evasion = points * aptitude
        ' Dexterity is 0.7 of evasion: 100 points at aptitude 1.5 give 150 evasion and 105
        ' dexterity.
        dexterity = (aptitude * points) * 0.7
        HB.Text = CStr(evasion)
        LQ.Text = CStr(dexterity)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MJDS.Text = ""
        MJZZ.Text = ""
        ' Both outputs are cleared along with the inputs, because one calculation fills two boxes.
        LQ.Text = ""
        HB.Text = ""


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim hitPoints, points, aptitude As Double
        points = TLDS.Text
        aptitude = TLZZ.Text
        ' 50 points at aptitude 1.2 give 360 HP.
        hitPoints = (points * aptitude) * 6
        HP.Text = CStr(hitPoints)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TLDS.Text = ""
        TLZZ.Text = ""
        HP.Text = ""

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim strength, points, aptitude, stamina, endurance As Double
        strength = LL2.Text
        stamina = TL2.Text
        endurance = NL2.Text
        ' The three stat inputs are read from their own boxes here, not from the LL, FYL or HP
        ' results, so they must be typed in separately.
        points = JSL2.Text
        aptitude = XLZZ.Text
        ' Spirit adds a fifth of strength, stamina and endurance (LL2, TL2, NL2) to the 心力 points
        ' in JSL2, then scales by aptitude: (10 + 0.2 × 60) × 1.2 = 26.4.
        JSL.Text = CStr((points + 0.2 * (strength + endurance + stamina)) * aptitude)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        LL2.Text = ""
        NL2.Text = ""
        TL2.Text = ""
        ' Clears all six spirit boxes, including the three stat inputs.
        JSL2.Text = ""
        XLZZ.Text = ""
        JSL.Text = ""

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' On Unix, xdg-open is started with the address as its argument. On other platforms, the
        ' address itself is passed to Process.Start, which relies on the shell to open it.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", "http://blog.163.com/cysaren")
        Else
            System.Diagnostics.Process.Start("http://blog.163.com/cysaren")
        End If
    End Sub
End Class
