' Stand-in for the accounting system's COM API (CDNBase), which these machines lack.
' The program only creates its application object and calls none of its members.
Namespace CDNBase
    Public Class Application
    End Class
End Namespace
