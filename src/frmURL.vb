''' <summary>
''' Declares the public frmURL class, whose body adds no members.
''' </summary>
Public Class frmURL

End Class
