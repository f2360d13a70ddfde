Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'The page to open: the address Form1 saved
    Protected Overridable Function PageAddress() As String
        Return GetSetting("SybeNo", "Sv2", "QIA", "")
    End Function

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = PageAddress()
        Me.WebBrowser1.Navigate(Me.Text)
    End Sub
End Class
