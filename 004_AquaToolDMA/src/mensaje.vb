''' <summary>
''' Declares the class mensaje; this part adds no members or behaviour.
''' </summary>
Public Class mensaje

   
End Class
