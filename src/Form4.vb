Public Class Form4

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Saves the user's name and password, then the main window opens
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TextBox1.Text = "" Then
            MsgBox("Please enter your name.")
        Else
            SaveSetting("SybeNo", "Sv2", "Name", Me.TextBox1.Text)
            SaveSetting("SybeNo", "Sv2", "Password", Me.TextBox2.Text)
            SaveSetting("SybeNo", "Sv2", "Version", "2.0")
            SaveSetting("SybeNo", "Sv2", "Setup", "Good")
            Me.Close()
        End If
    End Sub
End Class
