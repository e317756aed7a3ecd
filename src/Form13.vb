''' <summary>
''' Help form that Form2's bhelpalpha button opens; it adds no code.
''' </summary>
Public Class Form13

End Class
