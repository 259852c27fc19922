''' <summary>
''' Declares a public class whose body is empty, defining no members or state.
''' </summary>
Public Class EmptyForm

End Class
