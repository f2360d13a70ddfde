Public Class Form2

    'Weather for the zip code Form1 saved
    Protected Overrides Function PageAddress() As String
        Return "http://www.weather.com/weather/local/" & GetSetting("SybeNo", "Sv2", "Zip", "")
    End Function
End Class
