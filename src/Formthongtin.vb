''' <summary>
''' Declares the public class Formthongtin, which defines no fields, methods or event handlers.
''' </summary>
Public Class Formthongtin

End Class
