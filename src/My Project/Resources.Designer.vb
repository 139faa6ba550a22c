' The program's images. Each one is a blank placeholder, in Resources.resx beside this file.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TelvoVio._0.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _128() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_128"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _function() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_function"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _next() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_next"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property About() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("About"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property about48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("about48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property base() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("base"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calctools() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calctools"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clock"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("color"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color_line() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("color_line"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property control() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("control"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property correct() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("correct"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cut() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cut"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("down"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit_big() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit_big"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exiticon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exiticon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fail() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fail"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fer_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fer_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fermat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fermat"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property font() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("font"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hept() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hept"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ngoacvuong() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ngoacvuong"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paste() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paste"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pointscale_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pointscale_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property quiz_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("quiz_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property random_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("random_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property select_all() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("select_all"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splashscreen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("splashscreen"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property square() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("square"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starBlack() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starBlack"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starBlue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starBlue"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starGold() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starGold"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starGreen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starGreen"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starLightBlue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starLightBlue"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starOrange() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starOrange"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starPurple() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starPurple"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starRed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starRed"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starWhite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starWhite"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tool() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tool"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tool_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tool_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trip() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("trip"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property up() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("up"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property web() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("web"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property x_normal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("x_normal"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
