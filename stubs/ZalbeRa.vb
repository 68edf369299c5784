' Stand-in for the start-up hook of a protection runtime that is not to be had here.
' It does nothing: nothing that runtime would hide is decoded or replaced.
Namespace Global
    Public Class ZalbeRa
        Public Shared Sub Startup()
        End Sub
    End Class
End Namespace
