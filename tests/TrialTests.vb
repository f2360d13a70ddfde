''' <summary>
''' Tests the demo counter that Form1 keeps in the Demo setting once setup is done, and Form8's
''' refusals. A numeric Demo rises by one at each start, while a count at the limit opens activation
''' instead. "Full" skips counting.
''' </summary>
Public Class TrialTests
    Public Sub New()
        NewStart()
        SaveSettings("Setup", "Good", "Name", "Alice", "Password", "secret")
    End Sub

    <Fact>
    Public Sub EachStartCountsOneDemoRunUntilActivationOpens()
        ' Starting from 7, a start stores 8, and its message quotes that new count.
        SaveSettings("Demo", "7")
        Using main As New Form1
            Assert.Contains("Demo Version. You may run Spotlight V2 8 more times.", Started(main))
        End Using
        Assert.Equal("8", Setting("Demo"))

        SaveSettings("Demo", "15")
        Using main As New Form1
            Dim seen = Started(main)
            ' At 15 the count is not raised; Skip(1) drops the login window, leaving the expiry
            ' message and the Form8 window, and Form1 stays fully transparent.
            Assert.Equal({"Your demo has expired, we will now launch our activation service.", "Spotlight V2 Activation"}, seen.Skip(1))
            Assert.Equal(0, main.Opacity)
        End Using
        Assert.Equal("15", Setting("Demo"))
    End Sub

    <Fact>
    Public Sub AnActivatedCopyIsNotCounted()
        SaveSettings("Demo", "Full")
        Using main As New Form1
            Assert.Equal({"Spotlight V2 Login"}, Started(main))
        End Using
        Assert.Equal("Full", Setting("Demo"))
    End Sub

    <Fact>
    Public Sub ActivationRefusesEmptyAndUnacceptedKeys()
        SaveSettings("Demo", "15")
        Using activation As New Form8
            activation.Show()
            Assert.Equal({"Please enter your activation key."}, Opened(Sub() Click(activation, "Button1_Click")))
            activation.TextBox1.Text = "ABCD-1234"
            Assert.Equal({"This activation key was not accepted."}, Opened(Sub() Click(activation, "Button1_Click")))
            Assert.True(activation.Visible)
        End Using
        Assert.Equal("15", Setting("Demo"))
    End Sub

    <Fact>
    Public Sub ActivationSaysWhenTheServiceCannotBeReached()
        ' NoVendor routes requests to a closed local port, so DownloadString fails and Form8 takes
        ' its Catch path.
        Using activation As New Form8, off As New NoVendor
            activation.TextBox1.Text = "ABCD-1234"
            Assert.Equal({"Could not reach the activation service."}, Opened(Sub() Click(activation, "Button1_Click")))
        End Using
        Assert.Equal("", Setting("Demo"))
    End Sub
End Class
