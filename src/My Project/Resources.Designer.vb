Namespace My.Resources

    ' The project's resources (My Project/Resources.resx).
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Alarm.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ' The alarm tab's background picture (a blank placeholder).
        Friend ReadOnly Property DBEPB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DBEPB"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
