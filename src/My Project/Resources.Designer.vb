Namespace My.Resources

    'Gives the pictures in My Project/Resources.resx to the forms.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("GTAV_Vehicle_Installer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Donate_Button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Donate_Button"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
