''' <summary>
''' Holds no code of its own and adds no members or behaviour.
''' </summary>
Public Class Cloud

End Class
