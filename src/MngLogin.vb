''' <summary>
''' The main form that My.Application opens: the log-in window.
''' </summary>
Public Class MngLogin

End Class
