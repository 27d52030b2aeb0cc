''' <summary>
''' Retriever of the terminal's idle time; TermOrgsMain only declares a field of this type.
''' </summary>
Public Class cIdleTime
End Class
