''' <summary>
''' An empty class that declares no fields, methods or handlers.
''' </summary>
Public NotInheritable Class jackpot

End Class
