'Needs the vendor stand-in (stubs/vendor) behind http_proxy, as the README's test command starts it.
'Form1 is started and logged in; each test runs Timer6's tick as the timer does a moment later.
Public Class UpdateTests
    Inherits MainWindowTest

    Public Sub New()
        ' Version 2.0 is the value the checks below treat as current; Zip is what fills TextBox3.
        SaveSettings("Version", "2.0", "Zip", "90210")
        StartLoggedIn()
    End Sub

    <Fact>
    Public Sub UpdateCheckAfterLoginShowsTheDefinitions()
        Assert.Empty(Opened(Sub() Click(Main, "Timer6_Tick")))
        Assert.False(Main.Panel2.Visible)
        ' The two version labels agree here, and with equal versions Panel2 stays hidden.
        Assert.Equal({"2.0", "2.0", "10452", "12/01/2026"}, {Main.Label36.Text, Main.Label37.Text, Main.Label40.Text, Main.Label41.Text})
        Assert.Equal("Welcome Alice", Main.Label33.Text)
        Assert.Equal("90210", Main.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub UpdateCheckComparesTheVersions()
        ' An older saved version shows Panel2 without a message, while a newer one is reported as
        ' a beta copy.
        SaveSettings("Version", "1.0")
        Assert.Empty(Opened(Sub() Click(Main, "Timer6_Tick")))
        Assert.True(Main.Panel2.Visible)

        SaveSettings("Version", "10.0")
        Assert.Equal({"You have a beta copy"}, Opened(Sub() Click(Main, "Timer6_Tick")))
    End Sub

    <Fact>
    Public Sub UpdateCheckWithoutTheVendor()
        Using off As New NoVendor
            ' When the request fails, the check shows a message and leaves Panel2 hidden.
            Assert.Equal({"Could not check for updates"}, Opened(Sub() Click(Main, "Timer6_Tick")))
        End Using
        Assert.False(Main.Panel2.Visible)
    End Sub

    <Fact>
    Public Sub AdminLoginOpensTheBugReport()
        SaveSettings("LoginAccount", "admin")
        ' With LoginAccount set to admin, the tick shows a message, then a window titled with the
        ' bug-report address, and the greeting names Admin.
        Dim seen = Opened(Sub() Click(Main, "Timer6_Tick"))
        Assert.Equal({"You are running under an Admin Account. The bug report will now open.", "http://vendor.example/bugsv2.php"}, seen)
        Assert.Equal("Welcome Admin", Main.Label33.Text)
    End Sub

    <Fact>
    Public Sub SecurityUpdateShowsTheNotice()
        ' Label42 fills TextBox2 with a security notice; the versions are equal, so Panel2 stays
        ' hidden.
        Click(Main, "Label42_Click")
        Assert.StartsWith("Security notice:", Main.TextBox2.Text)
        Assert.False(Main.Panel2.Visible)

        Main.Label36.Text = "1.0"
        Main.Label37.Text = "2.0"
        Main.TextBox2.Text = "my note"
        ' Without the vendor, Label42 reports no updates and leaves the note untouched, even
        ' though the version labels differ.
        Using off As New NoVendor
            Assert.Equal({"No Updates Found"}, Opened(Sub() Click(Main, "Label42_Click")))
        End Using
        Assert.Equal("my note", Main.TextBox2.Text)
        Assert.False(Main.Panel2.Visible)

        ' With the vendor reachable again and the labels still unequal, Label42 reports a new
        ' version and shows Panel2.
        Click(Main, "Label42_Click")
        Assert.Equal("A new version is online. We suggest you update your copy of Spotlight V2.", Main.TextBox2.Text)
        Assert.True(Main.Panel2.Visible)
    End Sub

    <Fact>
    Public Sub UpdatePanelButtons()
        Main.Panel2.Visible = True
        ' Button1 opens the update page and hides the panel; Button2 only hides it.
        Assert.Equal({"www.vendor.example/update.htm"}, Opened(Sub() Click(Main, "Button1_Click")))
        Assert.False(Main.Panel2.Visible)
        Main.Panel2.Visible = True
        Click(Main, "Button2_Click")
        Assert.False(Main.Panel2.Visible)
    End Sub
End Class
