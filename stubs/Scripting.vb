' Stand-in for the Windows scripting runtime's FileSystemObject, which is not to be had here.
' CreateObject("scripting.filesystemobject") finds it by its full name; the program calls none of its members.
Namespace Global.Scripting

    Public Class FileSystemObject
    End Class

End Namespace
