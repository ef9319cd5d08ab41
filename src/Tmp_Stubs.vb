Public Class Tableau
    Inherits Form
End Class
