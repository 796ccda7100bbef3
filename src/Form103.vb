''' <summary>
''' Named by Form1.Button9_Click, a handler that no control raises; nothing opens this form.
''' </summary>
Public Class Form103
    Inherits Form
End Class
