''' <summary>
''' Declares the class with no members, state or behavior here.
''' </summary>
Public Class 使用法

End Class
