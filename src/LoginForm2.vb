''' <summary>
''' Declares a public class with no fields, methods or behaviour of its own.
''' </summary>
Public Class LoginForm2

End Class
