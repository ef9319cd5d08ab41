''' <summary>
''' Tient la place du décodeur des textes cachés de InterfaceT, qui manque : il n'en décode aucun et
''' rend un texte vide, que CultureInfo et ResourceManager acceptent.
''' </summary>
Friend Module j
    Friend Function ea(ByVal numero As Integer) As String
        Return String.Empty
    End Function
End Module
