''' <summary>
''' Adds no event handlers or members of its own to the class.
''' </summary>
Public Class frmReferences

End Class
