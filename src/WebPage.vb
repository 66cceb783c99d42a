''' <summary>
''' The page that each tab holds: one web view filling it.
''' </summary>
Public Class WebPage

End Class
