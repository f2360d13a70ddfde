'Each window opens the address Form1 saved for it; the page itself stays blank under Mono.
Public Class BrowserTests
    Inherits MainWindowTest

    <Fact>
    Public Sub QuickInternetAccessOpensTheTypedAddress()
        Main.TextBox1.Text = "www.example.org/news"
        ' Opened reports each window by its title, and Form3 titles itself with the address it
        ' opens, so the titles stand for the visited addresses; an empty box still opens a window,
        ' titled with an empty string.
        Assert.Equal({"www.example.org/news"}, Opened(Sub() Click(Main, "PictureBox2_Click")))
        Main.TextBox1.Text = ""
        Assert.Equal({""}, Opened(Sub() Click(Main, "PictureBox2_Click")))
    End Sub

    <Fact>
    Public Sub EmailMenuEntriesOpenTheirMailSites()
        Dim seen As New List(Of String)
        For Each entry In {"Label22_Click", "Label23_Click", "Label24_Click", "Label25_Click", "Label26_Click"}
            seen.AddRange(Opened(Sub() Click(Main, entry)))
        Next
        ' seen(2) is left out here because only the start of that long address is compared below.
        Assert.Equal({"mail.yahoo.com", "hotmail.com", "mail.aol.com", "mail.aim.com"}, {seen(0), seen(1), seen(3), seen(4)})
        Assert.StartsWith("https://my.screenname.aol.com/_cqr/login/login.psp?mcState=initialized&seamless=novl&sitedomain=sns.mail.netscape.com", seen(2))
    End Sub

    <Fact>
    Public Sub HelpOpensTheSupportPage()
        Dim help As Form = Nothing
        ' The answer callback captures the help window, so the test can then check that it was
        ' disposed after closing.
        Dim seen = Opened(Sub() Click(Main, "PictureBox9_Click"), Sub(dialog) help = dialog)
        Assert.True(help.IsDisposed)
        seen.AddRange(Opened(Sub() Click(Main, "Label17_Click")))
        Assert.Equal({"www.vendor.example/supportsv2.htm", "www.vendor.example/supportsv2.htm"}, seen)
    End Sub

    <Fact>
    Public Sub SearchEscapesTheTypedWords()
        Main.TextBox1.Text = "spot light&co"
        ' The space becomes %20 and the ampersand %26, so the ampersand stays part of the q value
        ' instead of starting a new query parameter.
        Assert.Equal({"http://www.google.com/search?q=spot%20light%26co"}, Opened(Sub() Click(Main, "PictureBox3_Click")))
    End Sub

    <Fact>
    Public Sub WeatherOpensForTheZipCode()
        Main.TextBox3.Text = "90210"
        ' Form2 appends the zip code unescaped, so the expected address is the base followed by
        ' the digits as typed.
        Assert.Equal({"http://www.weather.com/weather/local/90210"}, Opened(Sub() Click(Main, "PictureBox11_Click")))
    End Sub

    <Fact>
    Public Sub MoviesOpenForTheZipCode()
        Main.TextBox3.Text = "10001"
        Assert.Equal({"http://www.moviefone.com/showtimes/10001"}, Opened(Sub() Click(Main, "PictureBox23_Click")))
    End Sub
End Class
