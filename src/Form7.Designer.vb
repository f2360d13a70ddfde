Partial Class Form7
    Inherits Form3

End Class
