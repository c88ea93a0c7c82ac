''' <summary>
''' Declares the TForm class with an empty body and no members.
''' </summary>
Public Class TForm
End Class
