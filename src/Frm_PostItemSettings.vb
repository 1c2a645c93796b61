''' <summary>
''' Declares a public class that adds no fields, methods or behaviour of its own.
''' </summary>
Public Class Frm_PostItemSettings

End Class
