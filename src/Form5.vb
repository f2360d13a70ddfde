Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Logs in as "admin" or as the user named at setup
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TextBox2.Text <> GetSetting("SybeNo", "Sv2", "Password", "") Then
            MsgBox("Wrong password.")
        ElseIf Me.TextBox1.Text = "admin" Then
            SaveSetting("SybeNo", "Sv2", "LoginAccount", "admin")
            Me.Close()
        ElseIf Me.TextBox1.Text = GetSetting("SybeNo", "Sv2", "Name", "") Then
            SaveSetting("SybeNo", "Sv2", "LoginAccount", "user")
            Me.Close()
        Else
            MsgBox("Unknown user name.")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
