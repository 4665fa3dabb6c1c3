Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>The program's images (blank placeholders), from My Project\Resources.resx.</summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property cancel_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel_48", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property manuale() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("manuale", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property modifica() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("modifica", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property m_ok() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("m_ok", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property new_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("new_1", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box_download_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box_download_48", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box_upload_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box_upload_48", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder_blu_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Folder_blu_2", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder_blu() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Folder_blu", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer_48", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer_48piccolo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer_48piccolo", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ok", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ko() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ko", Nothing), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
