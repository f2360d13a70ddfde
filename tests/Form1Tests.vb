Imports System.IO

Public Class Form1Tests
    Inherits MainWindowTest

    ''' <summary>
    ''' Every test here begins already past login with Timer6 stopped, so only the handlers each
    ''' test runs change the window.
    ''' </summary>
    Public Sub New()
        StartLoggedIn()
    End Sub

    <Fact>
    Public Sub NotesKeepOnePagePerIcon()
        ' PictureBox13 selects page two, and Label18 saves the shown text under the setting Text2.
        Click(Main, "PictureBox13_Click")
        Main.TextBox2.Text = "page two"
        Click(Main, "Label18_Click")
        Assert.Equal("page two", Setting("Text2"))

        Click(Main, "PictureBox14_Click")
        Assert.Equal("", Main.TextBox2.Text)
        Main.TextBox2.Text = "page three, typed"
        ' Timer5's tick also saves the current page, so typed text reaches the settings without a
        ' save click.
        Click(Main, "Timer5_Tick")
        Assert.Equal("page three, typed", Setting("Text3"))

        Click(Main, "PictureBox13_Click")
        Assert.Equal("page two", Main.TextBox2.Text)
        ' The icon of the selected page is the one drawn with a FixedSingle border.
        Assert.Equal(BorderStyle.FixedSingle, Main.PictureBox13.BorderStyle)
        Assert.Equal(BorderStyle.None, Main.PictureBox14.BorderStyle)
        Click(Main, "Label19_Click")
        Assert.Equal("", Main.TextBox2.Text)
        Assert.Equal("", Setting("Text1"))
    End Sub

    <Fact>
    Public Sub PageOneKeepsItsTextAtTheNextStart()
        Main.TextBox2.Text = "note one"
        Click(Main, "Timer5_Tick")
        ' Disposing the window and building a new Form1 acts as a fresh start, which must read
        ' Text1 back from the settings.
        Main.Dispose()
        Using later As New Form1
            Started(later)
            ' Stopping Timer6 keeps its tick from firing on its own, so it runs only when the test
            ' calls it.
            later.Timer6.Stop()
            Click(later, "Timer5_Tick")
            ' The tick runs inside Opened so that any window or message box it opens is closed
            ' instead of blocking the test.
            Opened(Sub() Click(later, "Timer6_Tick"))
            Assert.Equal({"note one", "note one"}, {Setting("Text1"), later.TextBox2.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ProgramsStartByIconAndCaption()
        ' The test expects each launch to add a line to launched.log. The old log is deleted, and
        ' the loop below polls until ten lines appear or 100 waits of 50 ms pass.
        File.Delete("launched.log")
        For Each handler In {"PictureBox4_Click", "Label12_Click", "PictureBox7_Click", "Label16_Click", "PictureBox6_Click",
                             "Label15_Click", "PictureBox5_Click", "Label13_Click", "PictureBox8_Click", "Label14_Click"}
            Click(Main, handler)
        Next
        Dim waited As Integer = 0
        Do While waited < 100 AndAlso (Not File.Exists("launched.log") OrElse File.ReadAllLines("launched.log").Length < 10)
            Threading.Thread.Sleep(50)
            waited += 1
        Loop
        ' Launches finish in any order, so the lines are sorted before comparing; each program
        ' appears twice, once for its icon and once for its caption.
        Dim started = File.ReadAllLines("launched.log").OrderBy(Function(line) line)
        Assert.Equal({"Netscape/Netscape Browser/netscape.exe", "Netscape/Netscape Browser/netscape.exe", "Office/foroffice.exe", "Office/foroffice.exe",
                      "Quicktime/QuickTimePlayer.exe", "Quicktime/QuickTimePlayer.exe", "Thunderbird/thunderbird.exe", "Thunderbird/thunderbird.exe",
                      "Trillian/trillian.exe", "Trillian/trillian.exe"}, started)
    End Sub

    <Fact>
    Public Sub EmailMenuShowsAndHides()
        Click(Main, "PictureBox10_Click")
        Assert.True(Main.Panel1.Visible)
        Click(Main, "Form1_Click")
        Assert.False(Main.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub HideGoesToTheTrayAndShowComesBack()
        ' Label44 sends the window to the tray, hiding the form and showing the NotifyIcon;
        ' MenuItem1 reverses both.
        Click(Main, "Label44_Click")
        Assert.False(Main.Visible)
        Assert.True(Main.NotifyIcon1.Visible)
        Click(Main, "MenuItem1_Click")
        Assert.True(Main.Visible)
        Assert.False(Main.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub StatusDisplaysMoveOnTheirTimers()
        Dim scans As New List(Of String)
        ' Each Timer1 tick moves to the next scan message and its duration, and three ticks cover
        ' the three pairs in order.
        For i As Integer = 1 To 3
            Click(Main, "Timer1_Tick")
            scans.Add(Main.Label27.Text & " / " & Main.Label28.Text)
        Next
        Assert.Equal({"Scanning for hackers / 3 Minutes", "Scanning ports / 2 Minutes", "Scanning for virus / 5 Minutes"}, scans)

        Click(Main, "Timer2_Tick")
        Assert.Equal({"Updating List", "Checking for updates"}, {Main.Label30.Text, Main.Label29.Text})
        Click(Main, "Timer2_Tick")
        Assert.Equal({"Trusted", "Checking website status"}, {Main.Label30.Text, Main.Label29.Text})

        Click(Main, "Timer3_Tick")
        ' Any of three values is accepted for Label31, so its value after a tick is not fixed.
        Assert.Contains(Main.Label31.Text, {"00", "01", "02"})

        Dim bars = {Main.PictureBox1, Main.PictureBox16, Main.PictureBox17, Main.PictureBox18, Main.PictureBox19}
        Dim shown As New List(Of Integer)
        For i As Integer = 1 To 5
            Click(Main, "Timer4_Tick")
            ' FindIndex records which of the five bars is visible after each tick. The expected 1,
            ' 2, 3, 4, 0 shows one bar at a time advancing, then wrapping from the last back to
            ' the first.
            shown.Add(Array.FindIndex(bars, Function(bar) bar.Visible))
        Next
        Assert.Equal({1, 2, 3, 4, 0}, shown)

        ' With Label31 at "01", Timer5's tick shows only the middle of the three pictures, so
        ' which picture shows follows Label31.
        Main.Label31.Text = "01"
        Click(Main, "Timer5_Tick")
        Assert.Equal({False, True, False}, {Main.PictureBox20.Visible, Main.PictureBox21.Visible, Main.PictureBox22.Visible})
    End Sub
End Class
