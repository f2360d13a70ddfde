''' <summary>
''' Activation window. Button1 sends the typed key to the activation service and acts on the text
''' that comes back. Only the exact answer "Full" is stored as the Demo setting, and it then ends
''' the program so the next start reads that setting. An empty key, any other answer or an
''' unreachable service shows a message and leaves the window open.
''' </summary>
Public Class Form8

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Asks the activation service; only its answer "Full" activates the copy
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Answer As String
        If Me.TextBox1.Text = "" Then
            MsgBox("Please enter your activation key.")
            Exit Sub
        End If

        Try
            Dim myWebClient As New System.Net.WebClient()
            ' EscapeDataString keeps a key containing spaces or "&" as one query value; any
            ' failure of the request lands in the Catch.
            Answer = myWebClient.DownloadString("http://vendor.example/activate.php?key=" & Uri.EscapeDataString(Me.TextBox1.Text))
        Catch
            MsgBox("Could not reach the activation service.")
            Exit Sub
        End Try

        If Answer = "Full" Then
            SaveSetting("SybeNo", "Sv2", "Demo", "Full")
            MsgBox("Spotlight V2 is now activated. Please start it again.")
            End
        Else
            MsgBox("This activation key was not accepted.")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
