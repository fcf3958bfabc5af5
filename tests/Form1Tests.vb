''' <summary>
''' Tests Form1 by setting its text boxes, clicking its buttons with PerformClick and comparing the
''' result boxes as text, so the arithmetic under test lives in Form1's click handlers. Result texts
''' must match exactly, so number formatting matters as much as the value. Every test except the
''' title check builds its form through Shown before clicking. The link test sets the BROWSER and
''' BROWSER_LOG environment variables, and they stay set for the rest of the process.
''' </summary>
Public Class Form1Tests

    ' Form1 as the program builds it, shown so that its buttons take a click.
    Private Shared Function Shown() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ' InitializeComponent reads $this.Icon from Form1's resources, and throws where they are missing.
    <Fact>
    Public Sub StartLoadsTheIconAndTitlesTheWindow()
        Using f As New Form1
            Assert.Equal("召唤兽属性资质计算器（不同半圆制作）", f.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StrengthIsPointsTimesAptitude()
        Using f = Shown()
            f.LLDS.Text = "100"
            f.LLZZ.Text = "1.5"
            f.Button1.PerformClick()
            ' 100 × 1.5 = 150.
            Assert.Equal("150", f.LL.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DefenceIsPointsTimesAptitude()
        Using f = Shown()
            f.NLDS.Text = "80"
            f.NLZZ.Text = "1.2"
            f.Button4.PerformClick()
            Assert.Equal("96", f.FYL.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EvasionIsPointsTimesAptitudeAndDexteritySevenTenthsOfIt()
        Using f = Shown()
            f.MJDS.Text = "100"
            f.MJZZ.Text = "1.5"
            f.Button6.PerformClick()
            Assert.Equal("150", f.HB.Text)
            ' Dexterity is 0.7 of evasion: 150 × 0.7 = 105.
            Assert.Equal("105", f.LQ.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HPIsSixTimesPointsTimesAptitude()
        Using f = Shown()
            f.TLDS.Text = "50"
            f.TLZZ.Text = "1.2"
            f.Button8.PerformClick()
            ' 6 × 50 × 1.2 = 360.
            Assert.Equal("360", f.HP.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpiritAddsAFifthOfTheOtherPointsThenScalesByAptitude()
        Using f = Shown()
            f.LL2.Text = "20"
            f.TL2.Text = "20"
            f.NL2.Text = "20"
            f.JSL2.Text = "10"
            f.XLZZ.Text = "1.2"
            f.Button10.PerformClick()
            ' (10 + (20 + 20 + 20) / 5) × 1.2 = (10 + 12) × 1.2 = 26.4.
            Assert.Equal("26.4", f.JSL.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Button2", "LLDS LLZZ LL")>
    <InlineData("Button3", "NLDS NLZZ FYL")>
    <InlineData("Button5", "MJDS MJZZ HB LQ")>
    <InlineData("Button7", "TLDS TLZZ HP")>
    <InlineData("Button9", "LL2 TL2 NL2 JSL2 XLZZ JSL")>
    Public Sub ClearEmptiesItsOwnSectionOnly(button As String, boxes As String)
        Using f = Shown()
            ' Every text box placed directly on the form is set to "1", so a box cleared by the
            ' wrong button shows up. Boxes nested in containers are not covered.
            For Each box In f.Controls.OfType(Of TextBox)()
                box.Text = "1"
            Next
            CType(f.Controls(button), Button).PerformClick()
            For Each box In f.Controls.OfType(Of TextBox)()
                Assert.Equal(If(boxes.Split(" "c).Contains(box.Name), "", "1"), box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EmptyInputMakesComputeThrow()
        Using f = Shown()
            f.LLZZ.Text = "1.5"
            ' Visual Basic raises InvalidCastException when it converts an empty string to a
            ' number.
            Assert.Throws(Of InvalidCastException)(Sub() f.Button1.PerformClick())
        End Using
    End Sub

    <Fact>
    Public Sub LinkHandsTheBlogToTheBrowser()
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/browser")))
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        Using f = Shown()
            ' OnLinkClicked is protected, so reflection calls it with the first link to raise
            ' LinkClicked as a real click would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.LinkLabel1, {New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0))})
        End Using
        ' The browser is launched without waiting, so the log is polled up to 100 times at 100 ms,
        ' about 10 seconds. If time runs out, the assertion below fails.
        For i = 1 To 100
            If File.ReadAllText(log) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("http://blog.163.com/cysaren" & vbLf, File.ReadAllText(log))
    End Sub
End Class
