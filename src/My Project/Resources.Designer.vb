Namespace My.Resources

    ' The program's images. The pictures themselves are not shipped: each name gives a blank placeholder image.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private Function placeholder() As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(16, 16)
        End Function

        Friend ReadOnly Property ActualSizeHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property Book_openHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property GoLtrHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property Item48_jpg() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property Male_User() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property Print() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property PrintHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property PrintSetupHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property PropertiesHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property RefreshToolStripMenuItem_Image() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property Smartphone() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property TaskHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property ZoomHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property book1() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property books() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property button_attachment_red() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property button_cancel() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property button_ok2_24() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property c1() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property check() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property cheque_print() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property d1() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property d2() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property gear_32() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property help__2_() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property o_sayer() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property p1() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property p2() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property p3() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property printer1() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property printer11() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property report() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property saveHS() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property searchh() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property searchh1() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property standby() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property

        Friend ReadOnly Property user_Image() As Global.System.Drawing.Bitmap
            Get
                Return placeholder()
            End Get
        End Property
    End Module
End Namespace
