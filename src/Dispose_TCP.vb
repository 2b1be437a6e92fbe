Namespace Global.Dispose_TCP

    ''' <summary>The form declares three TCP_Server fields; nothing calls a member of them.</summary>
    Public Class TCP_Server
    End Class

End Namespace
