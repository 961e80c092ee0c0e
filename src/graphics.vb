''' <summary>
''' The store of the pictures that MainFrm swaps in as the game goes on. It is read through its
''' default instance and never shown.
''' </summary>
Public Class graphics

End Class
