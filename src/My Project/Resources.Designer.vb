Namespace My.Resources

    ''' <summary>
    ''' The pictures and colour previews that Form1 reads, from the manifest resource
    ''' APIFloodFill.Resources built from My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("APIFloodFill.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ari() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__1_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__1_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__2_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__2_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__3_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__3_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__4_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__4_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__5_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__5_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__6_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__6_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__7_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__7_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__8_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__8_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__9_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__9_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__10_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__10_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__11_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__11_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__12_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__12_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__13_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__13_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__14_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__14_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__15_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__15_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__16_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__16_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__17_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__17_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__18_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__18_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__19_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__19_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__20_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__20_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__21_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__21_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__22_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__22_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__23_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__23_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__24_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__24_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__25_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__25_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__26_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__26_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__27_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__27_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__28_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__28_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__29_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__29_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__30_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__30_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__31_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__31_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__32_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__32_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__33_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__33_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__34_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__34_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__35_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__35_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__36_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__36_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__37_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__37_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__38_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__38_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ari__39_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ari__39_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_9"), System.Drawing.Bitmap)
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

        Friend ReadOnly Property _19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _22() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_22"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _23() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_23"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_25"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_26"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
