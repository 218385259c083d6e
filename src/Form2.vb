''' <summary>
''' About window; its text and layout come from the designer partial.
''' </summary>
Public Class Form2

End Class
