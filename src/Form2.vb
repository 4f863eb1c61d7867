''' <summary>
''' The help window: tells how to use the main window. Its text is set in Form2.Designer.vb.
''' </summary>
Public Class Form2

End Class
