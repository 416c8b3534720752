Namespace My.Resources

    'The project's resources: Resources.resx beside this file, read through one ResourceManager.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("JalmeZo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property settingsico() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("settingsico"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property artico() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("artico"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mathico() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mathico"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spreadico() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("spreadico"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property textico() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("textico"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property addmath() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("addmath"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property submath() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("submath"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property multiplymath() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("multiplymath"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dividemath() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dividemath"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property createqu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("createqu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property insert4spread() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("insert4spread"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property font() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("font"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("email"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
