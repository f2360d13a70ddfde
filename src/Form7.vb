Public Class Form7

    'Movie listings for the zip code Form1 saved
    Protected Overrides Function PageAddress() As String
        Return "http://www.moviefone.com/showtimes/" & GetSetting("SybeNo", "Sv2", "Movie", "")
    End Function
End Class
