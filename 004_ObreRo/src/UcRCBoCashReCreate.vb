''' <summary>
''' Declares a public class that has no fields, methods or behaviour.
''' </summary>
Public Class UcRCBoCashReCreate

End Class
