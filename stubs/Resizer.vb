' Stand-in for Packman's Resizer, outside code that FRMsetp creates (FRMsetp.NewAndDispose.vb) and calls no member of.
Namespace Global.Packman
    Public Class Resizer
    End Class
End Namespace
