Namespace My.Resources

    'The project's pictures, read from My Project/Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("BurnTSeries.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property download__1_() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download__1_"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property https___blogs_images_forbes_com_dorothypomerantz_files_2011_09_Spongebob_squarepants() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("https___blogs_images_forbes_com_dorothypomerantz_files_2011_09_Spongebob_squarepants"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property giphy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("giphy"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
