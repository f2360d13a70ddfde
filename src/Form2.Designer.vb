Partial Class Form2
    Inherits Form3

End Class
