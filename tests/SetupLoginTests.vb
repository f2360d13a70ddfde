''' <summary>
''' Tests first-run setup and login, each starting from settings cleared by NewStart. A first start
''' shows Form4, and its answer saves the name and password. With Setup set to Good, a start shows
''' Form5 instead, which logs in from the saved settings and records admin or user under
''' LoginAccount. Refusals show a message and keep the form open.
''' </summary>
Public Class SetupLoginTests
    Public Sub New()
        NewStart()
    End Sub

    <Fact>
    Public Sub FirstStartAsksForSetupThenOpensTheMainWindow()
        Using main As New Form1
            Dim seen = Opened(AddressOf main.Show,
                Sub(dialog)
                    Dim setup As Form4 = TryCast(dialog, Form4)
                    If setup Is Nothing Then Exit Sub
                    setup.TextBox1.Text = "Alice"
                    setup.TextBox2.Text = "secret"
                    Click(setup, "Button1_Click")
                End Sub)
            Assert.Equal("Spotlight V2 Setup", seen(0))
            Assert.Equal({"Alice", "secret", "2.0", "Good"}, {Setting("Name"), Setting("Password"), Setting("Version"), Setting("Setup")})
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LaterStartLogsTheUserIn()
        ' Setup set to "Good" makes Form1 skip setup and ask for a login instead.
        SaveSettings("Setup", "Good", "Name", "Alice", "Password", "secret")
        Using main As New Form1
            Dim seen = Started(main)
            Assert.Equal("Spotlight V2 Login", seen(0))
            Assert.Equal("user", Setting("LoginAccount"))
            Assert.Equal("Welcome Alice", main.Label33.Text)
            Assert.True(main.Timer6.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SetupRefusesAnEmptyName()
        Using setup As New Form4
            setup.Show()
            Assert.Equal({"Please enter your name."}, Opened(Sub() Click(setup, "Button1_Click")))
            Assert.Equal("", Setting("Setup"))
            Assert.True(setup.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LoginChecksPasswordAndName()
        SaveSettings("Setup", "Good", "Name", "Alice", "Password", "secret")
        Using login As New Form5
            login.Show()
            login.TextBox1.Text = "Alice"
            login.TextBox2.Text = "wrong"
            Assert.Equal({"Wrong password."}, Opened(Sub() Click(login, "Button1_Click")))
            login.TextBox1.Text = "Bob"
            login.TextBox2.Text = "secret"
            Assert.Equal({"Unknown user name."}, Opened(Sub() Click(login, "Button1_Click")))
            Assert.True(login.Visible)
            ' Neither refusal writes LoginAccount, so it still reads as the empty default.
            Assert.Equal("", Setting("LoginAccount"))

            ' The name "admin" is accepted with the saved password even though it is not the saved
            ' name.
            login.TextBox1.Text = "admin"
            Click(login, "Button1_Click")
            Assert.Equal("admin", Setting("LoginAccount"))
            Assert.False(login.Visible)
        End Using
    End Sub
End Class
