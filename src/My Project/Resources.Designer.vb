Namespace My.Resources
    ''' <summary>
    ''' The program's own resources: the two preset contents of MindstormsEV3.ini and the banner.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EV3Dev.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>MindstormsEV3.ini with developer mode on.</summary>
        Friend ReadOnly Property _True() As String
            Get
                Return ResourceManager.GetString("True")
            End Get
        End Property

        ''' <summary>MindstormsEV3.ini with developer mode off.</summary>
        Friend ReadOnly Property _False() As String
            Get
                Return ResourceManager.GetString("False")
            End Get
        End Property

        Friend ReadOnly Property Banner() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Banner"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
