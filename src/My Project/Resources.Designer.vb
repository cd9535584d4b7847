Namespace My.Resources

    'The project's own resources: the pictures that Resources.resx names, in Resources\ beside the project.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Rico_Demo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_06"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _07() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_07"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _08() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_08"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _09() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_09"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _17() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_17"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _18() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_18"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("a02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MM"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PB"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EM"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
