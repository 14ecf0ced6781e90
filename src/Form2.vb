''' <summary>
''' This is the ALL-JA picture window that Form1's "ALL - JA Pic" button opens.
''' </summary>
Public Class Form2
End Class
