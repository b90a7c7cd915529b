''' <summary>
''' Declares a class whose body here holds no fields, properties or methods.
''' </summary>
Public Class ClsEmolumenti

End Class
