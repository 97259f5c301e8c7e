Namespace My.Resources

    'The strongly typed access to the project's own resources in My Project\Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RocketLeagueTweaks.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        'The logo shown in PictureBox1 of MainForm.
        Friend ReadOnly Property rocketleagueWORD300() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rocketleagueWORD300", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
