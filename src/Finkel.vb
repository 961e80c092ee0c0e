''' <summary>
''' A menu-opened dialog holding a text label and an OK button.
''' </summary>
Public Class Finkel

End Class
