''' <summary>
''' Declares the dialog class with an empty body, without members or handlers.
''' </summary>
Public Class DialogVerwijderWerknummer

End Class
