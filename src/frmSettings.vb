''' <summary>
''' Its controls, including interval, token and user fields, are declared in the designer partial.
''' </summary>
Public Class frmSettings

End Class
