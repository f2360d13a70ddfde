Partial Class Form6
    Inherits Form3

End Class
