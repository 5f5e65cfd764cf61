''' <summary>
''' The class body here is empty and declares no members of its own.
''' </summary>
Public Class From_Datum
End Class
