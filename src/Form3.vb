''' <summary>
''' Declares the form class with no fields, handlers or logic in its body.
''' </summary>
Public Class Form3


End Class
