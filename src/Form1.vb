Imports Microsoft.Win32

''' <summary>
''' Startup main form; its controls are declared in Form1.Designer.vb.
''' </summary>
Public Class Form1

End Class
