''' <summary>
''' The loading window that getcaseprices shows while the 23 container prices are fetched. The bar
''' rises by one per container, and thecaseprices closes the window once the last price is in.
''' </summary>
Public NotInheritable Class Dialog1

End Class
