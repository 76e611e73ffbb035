Namespace My.Resources

    ''' <summary>
    ''' The project's resources, read from My Project\Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private Verwaltung As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager As Global.System.Resources.ResourceManager
            Get
                If Verwaltung Is Nothing Then Verwaltung = New Global.System.Resources.ResourceManager("BORemote_Sender.Resources", GetType(Resources).Assembly)
                Return Verwaltung
            End Get
        End Property

        Friend ReadOnly Property BoRemoteLogoGross As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BoRemoteLogoGross"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
