''' <summary>
''' The installer's configuration, set in the designer by whoever packages a game: never shown, read by
''' every page through its default instance.
''' </summary>
Public Class SETTINGS

End Class
