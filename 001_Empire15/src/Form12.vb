''' <summary>
''' Declares Form12 with no fields, handlers or other members.
''' </summary>
Public Class Form12

End Class
