''' <summary>
''' Declares the public class processWin with an empty body.
''' </summary>
Public Class processWin
End Class
