''' <summary>
''' Runs a single main window that acts as a launcher and notes pad, and passes values to other
''' dialogs through the VB per-user settings store (SaveSetting/GetSetting under one application and
''' section pair) rather than through properties. Load reads the setup and trial counters and
''' decides which startup dialog to show. A one-shot timer then restores saved state and fetches
''' remote version and list files. Four picture boxes pick one of four note pages shown in TextBox2,
''' and TextBox6 records the page number that a repeating timer uses to autosave.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' STAThread puts the UI thread in a single-threaded apartment, which Windows Forms and its
    ''' COM-based dialogs need; Application.Run then pumps messages until this form closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Save Settings for Text Box
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' The selected page is found by which of the four picture boxes has a single border, as
        ' set by the PictureBox12–15 handlers; if none has one, nothing is saved. End then stops
        ' the process at once without raising the form closing events.
        If PictureBox12.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text1", Me.TextBox2.Text)

        ElseIf PictureBox13.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text2", Me.TextBox2.Text)
        ElseIf PictureBox14.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text3", Me.TextBox2.Text)
        ElseIf PictureBox15.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text4", Me.TextBox2.Text)
        End If
        End
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        ' Zip is written before the dialog opens, so the setting holds the current TextBox3 value
        ' while Form2 runs; Dispose is called after ShowDialog returns because a form shown
        ' modally is not disposed when it closes.
        SaveSetting("SybeNo", "Sv2", "Zip", Me.TextBox3.Text)
        Dim Form2 As New Form2
        Form2.ShowDialog(Me)
        Form2.Dispose()
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Page 1 holds its saved text before Timer5 first saves it
        Me.TextBox2.Text = GetSetting("SybeNo", "Sv2", "Text1", "")
        ' GetSetting returns the given default, an empty string, when a key is absent, so a first
        ' run sees Setup and Demo as empty.
        Me.TextBox7.Text = GetSetting("SybeNo", "Sv2", "Setup", "")
        Me.TextBox10.Text = GetSetting("SybeNo", "Sv2", "Demo", "")
        ' CStr of today's date gives the current culture's short format; DemoStart is overwritten
        ' with it on every load, not only the first.
        Me.TextBox8.Text = CStr(CDate(Today))
        SaveSetting("SybeNo", "Sv2", "DemoStart", Me.TextBox8.Text)

        'Checks for setup
        If Me.TextBox7.Text = "Good" Then
            ' A Setup value of "Good" shows Form5 modally first and only then enables Timer6, so
            ' the one-shot restore and update checks start after that dialog closes; the welcome
            ' name is read after Form5 returns.
            Dim Form5 As New Form5
            Form5.ShowDialog(Me)
            Form5.Dispose()
            Me.Timer6.Enabled = True
            Me.Label33.Text = "Welcome " & GetSetting("SybeNo", "Sv2", "Name", "")

        ElseIf Me.TextBox7.Text = "" Then
            ' An empty Setup hides this form and runs Form4 modally; any Setup value other than
            ' "Good" or empty shows neither dialog and does not enable Timer6 here.
            Me.Visible = False
            Dim Form4 As New Form4
            Form4.ShowDialog(Me)
            Form4.Dispose()
        End If


        'Checks for demo version
        If Me.TextBox10.Text = "" Then
            ' Demo is a run counter kept as text: each known value k is replaced by k+1 and the
            ' message shows 16 minus the new value, so "" becomes "1" with 15 left, and "14"
            ' becomes "15" with 1 left. This check runs only after the setup dialogs above have
            ' closed.
            Me.TextBox10.Text = "1"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 15 more times.")
        ElseIf Me.TextBox10.Text = "1" Then
            Me.TextBox10.Text = "2"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 14 more times.")
        ElseIf Me.TextBox10.Text = "2" Then
            Me.TextBox10.Text = "3"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 13 more times.")
        ElseIf Me.TextBox10.Text = "3" Then
            Me.TextBox10.Text = "4"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 12 more times.")
        ElseIf Me.TextBox10.Text = "4" Then
            Me.TextBox10.Text = "5"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 11 more times.")
        ElseIf Me.TextBox10.Text = "5" Then
            Me.TextBox10.Text = "6"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 10 more times.")
        ElseIf Me.TextBox10.Text = "6" Then
            Me.TextBox10.Text = "7"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 9 more times.")
        ElseIf Me.TextBox10.Text = "7" Then
            Me.TextBox10.Text = "8"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 8 more times.")
        ElseIf Me.TextBox10.Text = "8" Then
            Me.TextBox10.Text = "9"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 7 more times.")
        ElseIf Me.TextBox10.Text = "9" Then
            Me.TextBox10.Text = "10"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 6 more times.")
        ElseIf Me.TextBox10.Text = "10" Then
            Me.TextBox10.Text = "11"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 5 more times.")
        ElseIf Me.TextBox10.Text = "11" Then
            Me.TextBox10.Text = "12"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 4 more times.")
        ElseIf Me.TextBox10.Text = "12" Then
            Me.TextBox10.Text = "13"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 3 more times.")
        ElseIf Me.TextBox10.Text = "13" Then
            Me.TextBox10.Text = "14"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 2 more times.")
        ElseIf Me.TextBox10.Text = "14" Then
            Me.TextBox10.Text = "15"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
            MsgBox("Demo Version. You may run Spotlight V2 1 more times.")
        ElseIf Me.TextBox10.Text = "15" Then
            ' At "15" the counter is not advanced, so every later run lands here; the form is made
            ' fully transparent rather than hidden while Form8 runs modally, and load carries on
            ' after Form8 closes.
            MsgBox("Your demo has expired, we will now launch our activation service.")
            Me.Opacity = 0
            Dim Form8 As New Form8
            Form8.ShowDialog(Me)
            Form8.Dispose()
        ElseIf Me.TextBox10.Text = "Full" Then
            ' "Full" is written back unchanged; any value no branch matches, such as "16" or other
            ' text, falls through with no message and no save.
            Me.TextBox10.Text = "Full"
            SaveSetting("SybeNo", "Sv2", "Demo", Me.TextBox10.Text)
        End If

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The typed address in TextBox1 is saved under QIA before Form3 opens modally; every
        ' handler that opens Form3 follows the same save, show, dispose order.
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Me.Panel1.Visible = True
    End Sub

    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ' Hides the panel that PictureBox10 shows; only clicks on the form's own background raise
        ' this event, not clicks on its child controls.
        Me.Panel1.Visible = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Each tick moves Label27 to the next of three states and sets a matching Label28 text; if
        ' Label27 holds any other text, no branch matches and both labels stay as they are, so the
        ' designer's initial text must be one of the three.
        If Me.Label27.Text = "Scanning for virus" Then
            Me.Label27.Text = "Scanning for hackers"
            Me.Label28.Text = "3 Minutes"
        ElseIf Me.Label27.Text = "Scanning for hackers" Then
            Me.Label27.Text = "Scanning ports"
            Me.Label28.Text = "2 Minutes"
        ElseIf Me.Label27.Text = "Scanning ports" Then
            Me.Label27.Text = "Scanning for virus"
            Me.Label28.Text = "5 Minutes"
        End If

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' Each of these label handlers sets a fixed address, saves it under QIA and opens Form3,
        ' the same path PictureBox2 takes with whatever the user typed.
        Me.TextBox1.Text = "mail.yahoo.com"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click
        Me.TextBox1.Text = "hotmail.com"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        Me.TextBox1.Text = "https://my.screenname.aol.com/_cqr/login/login.psp?mcState=initialized&seamless=novl&sitedomain=sns.mail.netscape.com&lang=en&locale=us&authLev=2&siteState=ver%3a1%252c0%26ld%3amail.netscape.com%26pv%3aNC%26lc%3aen-us"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        Me.TextBox1.Text = "mail.aol.com"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click
        Me.TextBox1.Text = "mail.aim.com"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Toggles Label30 between two states with matching Label29 text; as with Timer1, any text
        ' outside those two stops the cycle.
        If Me.Label30.Text = "Trusted" Then
            Me.Label30.Text = "Updating List"
            Me.Label29.Text = "Checking for updates"
        ElseIf Me.Label30.Text = "Updating List" Then
            Me.Label30.Text = "Trusted"
            Me.Label29.Text = "Checking website status"
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Random.Next(0, 3) returns 0, 1 or 2 because the upper bound is exclusive, so Label31
        ' always becomes "00", "01" or "02", the three codes Timer5 checks.
        Dim Rnd As New Random()
        Me.Label31.Text = "0" & CStr(Rnd.Next(0, 3))

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Advances visibility one step along the cycle PictureBox1, 16, 17, 18, 19 and back to 1,
        ' hiding the rest; if none of the five is visible, no branch matches and the cycle stops,
        ' and if several are visible, the first in this order wins.
        If Me.PictureBox1.Visible = True Then
            Me.PictureBox16.Visible = True
            Me.PictureBox17.Visible = False
            Me.PictureBox18.Visible = False
            Me.PictureBox19.Visible = False
            Me.PictureBox1.Visible = False

        ElseIf Me.PictureBox16.Visible = True Then
            Me.PictureBox16.Visible = False
            Me.PictureBox17.Visible = True
            Me.PictureBox18.Visible = False
            Me.PictureBox19.Visible = False
            Me.PictureBox1.Visible = False

        ElseIf Me.PictureBox17.Visible = True Then
            Me.PictureBox16.Visible = False
            Me.PictureBox17.Visible = False
            Me.PictureBox18.Visible = True
            Me.PictureBox19.Visible = False
            Me.PictureBox1.Visible = False

        ElseIf Me.PictureBox18.Visible = True Then
            Me.PictureBox16.Visible = False
            Me.PictureBox17.Visible = False
            Me.PictureBox18.Visible = False
            Me.PictureBox19.Visible = True
            Me.PictureBox1.Visible = False

        ElseIf Me.PictureBox19.Visible = True Then
            Me.PictureBox16.Visible = False
            Me.PictureBox17.Visible = False
            Me.PictureBox18.Visible = False
            Me.PictureBox19.Visible = False
            Me.PictureBox1.Visible = True

        End If


    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' Shows the one of three pictures that matches the code Timer3 last wrote; before Timer3's
        ' first tick, Label31 holds its designer text and may match none.
        If Me.Label31.Text = "00" Then
            Me.PictureBox20.Visible = True
            Me.PictureBox21.Visible = False
            Me.PictureBox22.Visible = False
        ElseIf Me.Label31.Text = "01" Then
            Me.PictureBox20.Visible = False
            Me.PictureBox21.Visible = True
            Me.PictureBox22.Visible = False
        ElseIf Me.Label31.Text = "02" Then
            Me.PictureBox20.Visible = False
            Me.PictureBox21.Visible = False
            Me.PictureBox22.Visible = True
        End If

        ' Autosaves TextBox2 under the page key that the PictureBox12–15 handlers record in
        ' TextBox6; while TextBox6 is empty, as after load, nothing is saved. Timer ticks run on
        ' the UI thread, so a tick cannot fall between a page handler loading new text and that
        ' handler updating TextBox6.
        If Me.TextBox6.Text = "1" Then
            SaveSetting("SybeNo", "Sv2", "Text1", Me.TextBox2.Text)

        ElseIf Me.TextBox6.Text = "2" Then
            SaveSetting("SybeNo", "Sv2", "Text2", Me.TextBox2.Text)
        ElseIf Me.TextBox6.Text = "3" Then
            SaveSetting("SybeNo", "Sv2", "Text3", Me.TextBox2.Text)
        ElseIf Me.TextBox6.Text = "4" Then
            SaveSetting("SybeNo", "Sv2", "Text4", Me.TextBox2.Text)
        End If

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        ' Saves the page chosen by border rather than by TextBox6; Timer6 gives PictureBox12 a
        ' border without setting TextBox6, so right after startup this handler saves to Text1
        ' while the autosave saves nothing.
        If PictureBox12.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text1", Me.TextBox2.Text)

        ElseIf PictureBox13.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text2", Me.TextBox2.Text)
        ElseIf PictureBox14.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text3", Me.TextBox2.Text)
        ElseIf PictureBox15.BorderStyle = BorderStyle.FixedSingle Then
            SaveSetting("SybeNo", "Sv2", "Text4", Me.TextBox2.Text)
        End If

    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        ' Clears only the text box; if TextBox6 names a page, the next Timer5 tick writes the
        ' empty text over that page's saved value.
        Me.TextBox2.Text = ""
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ' Selecting page 1 loads its saved text into the shared box and then sets TextBox6; the
        ' other three handlers do the same for keys Text2 to Text4 with the values "2" to "4".
        Me.PictureBox12.BorderStyle = BorderStyle.FixedSingle
        Me.TextBox2.Text = GetSetting("SybeNo", "Sv2", "Text1", "")
        Me.PictureBox13.BorderStyle = BorderStyle.None
        Me.PictureBox14.BorderStyle = BorderStyle.None
        Me.PictureBox15.BorderStyle = BorderStyle.None
        Me.TextBox6.Text = "1"

    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Me.PictureBox13.BorderStyle = BorderStyle.FixedSingle
        Me.TextBox2.Text = GetSetting("SybeNo", "Sv2", "Text2", "")
        Me.PictureBox12.BorderStyle = BorderStyle.None
        Me.PictureBox14.BorderStyle = BorderStyle.None
        Me.PictureBox15.BorderStyle = BorderStyle.None
        Me.TextBox6.Text = "2"
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Me.PictureBox14.BorderStyle = BorderStyle.FixedSingle
        Me.TextBox2.Text = GetSetting("SybeNo", "Sv2", "Text3", "")
        Me.PictureBox13.BorderStyle = BorderStyle.None
        Me.PictureBox12.BorderStyle = BorderStyle.None
        Me.PictureBox15.BorderStyle = BorderStyle.None
        Me.TextBox6.Text = "3"
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Me.PictureBox15.BorderStyle = BorderStyle.FixedSingle
        Me.TextBox2.Text = GetSetting("SybeNo", "Sv2", "Text4", "")
        Me.PictureBox13.BorderStyle = BorderStyle.None
        Me.PictureBox14.BorderStyle = BorderStyle.None
        Me.PictureBox12.BorderStyle = BorderStyle.None
        Me.TextBox6.Text = "4"
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Shell with Wait set to False starts the program and returns at once; the relative path
        ' resolves against the process's current directory.
        Shell("Trillian/trillian.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Shell("Trillian/trillian.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        ' Windows accepts both forward and back slashes as path separators, so these relative
        ' paths behave alike.
        Shell("Thunderbird/thunderbird.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Shell("Thunderbird/thunderbird.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Shell("Netscape\Netscape Browser\netscape.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Shell("Netscape\Netscape Browser\netscape.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Shell("Quicktime\QuickTimePlayer.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Shell("Quicktime\QuickTimePlayer.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Shell("Office\foroffice.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Shell("Office\foroffice.exe", AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' The support page address is fixed and saved under QIA before Form3 opens, the same as in
        ' the Label17 handler below.
        Me.TextBox1.Text = "www.vendor.example/supportsv2.htm"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Me.TextBox1.Text = "www.vendor.example/supportsv2.htm"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Unlike the Form3 handlers, this one saves the typed text under Search and opens Form6
        ' instead.
        SaveSetting("SybeNo", "Sv2", "Search", Me.TextBox1.Text)
        Dim Form6 As New Form6
        Form6.ShowDialog(Me)
        Form6.Dispose()
    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click

        Try
            Dim myWebClient As New System.Net.WebClient()
            ' The file is downloaded to a fixed local folder and read back in full into the shared
            ' notes box; DownloadFile fails if that folder does not exist, and any failure in the
            ' block shows the no-updates message.
            myWebClient.DownloadFile("http://vendor.example/info.txt", "C:/Sv2/info.txt")
            Dim inputFilename As String = "C:/Sv2/info.txt"
            Dim sr As New System.IO.StreamReader(inputFilename)
            Me.TextBox2.Text = sr.ReadToEnd()
            sr.Close()
            ' Label37 holds the online version fetched by Timer6, and Label36 the stored one; Val
            ' reads the leading number, so "2.5" against "2" replaces the text with the update
            ' notice. Whatever ends up in the box is then autosaved into the selected page by
            ' Timer5.
            If Val(Me.Label37.Text) > Val(Me.Label36.Text) Then
                Me.TextBox2.Text = "A new version is online. We suggest you update your copy of Spotlight V2."
                Me.Panel2.Visible = True
            End If
        Catch
            MsgBox("No Updates Found")

        End Try
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Disabling first makes this handler run once per enable, so the downloads and the admin
        ' dialog below happen a single time rather than on every interval.
        Me.Timer6.Enabled = False

        Me.TextBox3.Text = GetSetting("SybeNo", "Sv2", "Zip", "")
        Me.TextBox2.Text = GetSetting("SybeNo", "Sv2", "Text1", "")
        Me.Label36.Text = GetSetting("SybeNo", "Sv2", "Version", "")
        Me.TextBox5.Text = GetSetting("SybeNo", "Sv2", "LoginAccount", "")
        ' Marks page 1 as selected by border to match TextBox2 holding Text1, but TextBox6 stays
        ' unchanged.
        Me.PictureBox12.BorderStyle = BorderStyle.FixedSingle

        Try
            Dim myWebClient As New System.Net.WebClient()
            myWebClient.DownloadFile("http://vendor.example/newversion.txt", "C:/Sv2/newversion.txt")
            Dim inputFilename As String = "C:/Sv2/newversion.txt"
            Dim sr As New System.IO.StreamReader(inputFilename)
            ' Val parses only the leading numeric part, so trailing newlines in the file are
            ' ignored; an empty stored Version gives 0, so any positive online version shows the
            ' update panel. Equal versions do nothing, and a lower online version reports a beta.
            Me.Label37.Text = sr.ReadToEnd()
            sr.Close()
            If Val(Me.Label37.Text) = Val(Me.Label36.Text) Then
                'Do Nothing
            ElseIf Val(Me.Label37.Text) > Val(Me.Label36.Text) Then
                Me.Panel2.Visible = True
            ElseIf Val(Me.Label37.Text) < Val(Me.Label36.Text) Then
                MsgBox("You have a beta copy")

            End If
        Catch
            MsgBox("Could not check for updates")
        End Try

        ' This block fills the list and date labels and ignores any failure; both downloads share
        ' one Try, so a failed list download also skips the date.
        Try
            Dim MyDefDate, MyDefList As String
            Dim myWebClient As New System.Net.WebClient()
            myWebClient.DownloadFile("http://vendor.example/list.txt", "C:/Sv2/list.txt")
            MyDefList = "C:/Sv2/list.txt"
            Dim sr As New System.IO.StreamReader(MyDefList)
            Me.Label40.Text = sr.ReadToEnd()
            sr.Close()

            Dim myWebClient2 As New System.Net.WebClient()
            myWebClient2.DownloadFile("http://vendor.example/date.txt", "C:/Sv2/date.txt")
            MyDefDate = "C:/Sv2/date.txt"
            Dim sr2 As New System.IO.StreamReader(MyDefDate)
            Me.Label41.Text = sr2.ReadToEnd()
            sr2.Close()
        Catch

        End Try

        ' The account read from LoginAccount decides the greeting; "admin" also saves a fixed bug
        ' report address under QIA and opens Form3 modally, which holds up this handler until
        ' Form3 closes. Other values leave Label33 unchanged.
        If Me.TextBox5.Text = "user" Then
            Me.Label33.Text = "Welcome " & GetSetting("SybeNo", "Sv2", "Name", "")
        ElseIf Me.TextBox5.Text = "admin" Then
            Me.Label33.Text = "Welcome Admin"
            MsgBox("You are running under an Admin Account. The bug report will now open.")
            TextBox1.Text = "http://vendor.example/bugsv2.php"
            SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)
            Dim Form3 As New Form3
            Form3.ShowDialog(Me)
            Form3.Dispose()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides the update panel, then opens Form3 on the update page through the QIA setting.
        Me.Panel2.Visible = False
        Me.TextBox1.Text = "www.vendor.example/update.htm"
        SaveSetting("SybeNo", "Sv2", "QIA", Me.TextBox1.Text)

        Dim Form3 As New Form3
        Form3.ShowDialog(Me)
        Form3.Dispose()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Panel2.Visible = False
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        ' TextBox3 is saved here under Movie; it is the same box that PictureBox11 saves under
        ' Zip, and the save happens before Form7 opens.
        SaveSetting("SybeNo", "Sv2", "Movie", Me.TextBox3.Text)
        Dim Form7 As New Form7
        Form7.ShowDialog(Me)
        Form7.Dispose()
    End Sub

    Private Sub NotifyIcon1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDown

    End Sub

    ''' <summary>
    ''' End stops the process immediately, as in Label1_Click, without closing the forms normally.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        End

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Restores the window from the tray; Label44 does the reverse, so after either handler
        ' only one of the form and the tray icon is visible.
        Me.NotifyIcon1.Visible = False
        Me.Visible = True

    End Sub

    Private Sub Label44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click
        Me.Visible = False
        Me.NotifyIcon1.Visible = True
    End Sub
End Class
