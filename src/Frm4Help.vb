''' <summary>
''' Declares an empty public class with no fields, methods or logic.
''' </summary>
Public Class Frm4Help

End Class
