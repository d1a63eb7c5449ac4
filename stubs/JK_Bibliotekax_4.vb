' Stand-in for the JK_Bibliotekax_4 library, which these machines lack.
' JK_Progress is its progress window; the program calls none of its members, so it is a blank window.
Namespace JK_Bibliotekax_4
    Public Class JK_Progress
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
