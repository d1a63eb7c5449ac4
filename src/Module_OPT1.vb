' Public module-level state shared across the program: a CDNBase Application, untyped Object
' handles, a progress object, flags and an ArrayList.
Imports CDNBase
Module Module_OPT1
    Public GenerujDokumenty_BLAD As Boolean = False
    Public JK_OPT_Sesja, JK_OPT_Login, Podmioty As Object
    ''' <summary>
    ''' Created when the module is first used, so every caller shares this one instance.
    ''' </summary>
    Public JK_OPT_Application As New CDNBase.Application
    Public JK_Progres As New JK_Bibliotekax_4.JK_Progress
    Public JK_OPT_Nieokreslony As Object = Nothing
    Public _load As Boolean = True
    Public tbl_Faktury As New ArrayList()
    Public liczba_faktur As Integer = 0

End Module
