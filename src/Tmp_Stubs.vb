Public Class Tableau
    Inherits Form
End Class
Public Class Form4
    Inherits Form
End Class
Public Class Capteur
    Inherits Form
End Class
