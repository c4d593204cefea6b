''' <summary>
''' Declares the Help class; no members are defined in it here.
''' </summary>
Public Class Help
End Class
