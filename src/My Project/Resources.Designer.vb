Namespace My.Resources

    ''' <summary>
    ''' The project's own resources, in My Project\Resources.resx, read by MainForm.Designer.vb.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("文本加工.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The font family name of both text boxes.
        ''' </summary>
        Friend ReadOnly Property j人生使用者() As String
            Get
                Return ResourceManager.GetString("j人生使用者")
            End Get
        End Property

        Friend ReadOnly Property _new() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("new"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property papercopy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("papercopy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cut() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cut"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paste() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paste"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property selectall() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("selectall"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copyall() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copyall"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrowleft() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrowleft"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrowright() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrowright"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property d1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("d1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mostleft() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mostleft"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mostdonw() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mostdonw"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property del() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("del"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Chartreuse() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Chartreuse"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
