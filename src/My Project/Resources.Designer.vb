' Blank images: the program's art is missing, so each resource is an empty bitmap.
Namespace My.Resources
    Friend Module Resources
        Private Function Blank() As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(16, 16)
        End Function
        Friend ReadOnly Property Add() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Add1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Cancel() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Cancel1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property ChuyenLop() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Close() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property DanhMuc() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Delete1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Edit() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Edit1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Excel() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Print() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Remove() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Save() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Search() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Sum1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property ThongKe() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Untitled_1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property Untitled_11() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property View() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property excel1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property print1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property quit1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
        Friend ReadOnly Property save1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
    End Module
End Namespace
