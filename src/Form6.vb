Public Class Form6

    'Web search for the words Form1 saved
    Protected Overrides Function PageAddress() As String
        Return "http://www.google.com/search?q=" & Uri.EscapeDataString(GetSetting("SybeNo", "Sv2", "Search", ""))
    End Function
End Class
