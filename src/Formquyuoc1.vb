''' <summary>
''' Declares the public class Formquyuoc1, which defines no fields, methods or event handlers.
''' </summary>
Public Class Formquyuoc1

End Class
