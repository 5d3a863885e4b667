''' <summary>
''' Declares the public class Formquyuoc2, which defines no fields, methods or event handlers.
''' </summary>
Public Class Formquyuoc2

End Class
