Namespace Global.Dispose_Data

    ''' <summary>The form declares a Handle_Data field; nothing calls a member of it.</summary>
    Public Class Handle_Data
    End Class

End Namespace
