'------------------------------------------------------------------------------
' Strongly typed access to My Project/Resources.resx.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DataCharts.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Setting() As String
            Get
                Return ResourceManager.GetString("Setting")
            End Get
        End Property

        Friend ReadOnly Property z_sample() As String
            Get
                Return ResourceManager.GetString("z_sample")
            End Get
        End Property

        Friend ReadOnly Property echarts1() As String
            Get
                Return ResourceManager.GetString("echarts1")
            End Get
        End Property

        Friend ReadOnly Property dark() As String
            Get
                Return ResourceManager.GetString("dark")
            End Get
        End Property

        Friend ReadOnly Property infographic() As String
            Get
                Return ResourceManager.GetString("infographic")
            End Get
        End Property

        Friend ReadOnly Property macarons() As String
            Get
                Return ResourceManager.GetString("macarons")
            End Get
        End Property

        Friend ReadOnly Property roma() As String
            Get
                Return ResourceManager.GetString("roma")
            End Get
        End Property

        Friend ReadOnly Property shine() As String
            Get
                Return ResourceManager.GetString("shine")
            End Get
        End Property

        Friend ReadOnly Property vintage() As String
            Get
                Return ResourceManager.GetString("vintage")
            End Get
        End Property

        Friend ReadOnly Property chalk() As String
            Get
                Return ResourceManager.GetString("chalk")
            End Get
        End Property

        Friend ReadOnly Property essos() As String
            Get
                Return ResourceManager.GetString("essos")
            End Get
        End Property

        Friend ReadOnly Property halloween() As String
            Get
                Return ResourceManager.GetString("halloween")
            End Get
        End Property

        Friend ReadOnly Property purple_passion() As String
            Get
                Return ResourceManager.GetString("purple_passion")
            End Get
        End Property

        Friend ReadOnly Property walden() As String
            Get
                Return ResourceManager.GetString("walden")
            End Get
        End Property

        Friend ReadOnly Property westeros() As String
            Get
                Return ResourceManager.GetString("westeros")
            End Get
        End Property

        Friend ReadOnly Property wonderland() As String
            Get
                Return ResourceManager.GetString("wonderland")
            End Get
        End Property

        Friend ReadOnly Property apple_green() As Byte()
            Get
                Return CType(ResourceManager.GetObject("apple_green"), Byte())
            End Get
        End Property

        Friend ReadOnly Property apple_red() As Byte()
            Get
                Return CType(ResourceManager.GetObject("apple_red"), Byte())
            End Get
        End Property

        Friend ReadOnly Property chinese_goosebeery() As Byte()
            Get
                Return CType(ResourceManager.GetObject("chinese_goosebeery"), Byte())
            End Get
        End Property

        Friend ReadOnly Property hami_melon() As Byte()
            Get
                Return CType(ResourceManager.GetObject("hami_melon"), Byte())
            End Get
        End Property

        Friend ReadOnly Property lemon() As Byte()
            Get
                Return CType(ResourceManager.GetObject("lemon"), Byte())
            End Get
        End Property

        Friend ReadOnly Property orange() As Byte()
            Get
                Return CType(ResourceManager.GetObject("orange"), Byte())
            End Get
        End Property

        Friend ReadOnly Property pimiento() As Byte()
            Get
                Return CType(ResourceManager.GetObject("pimiento"), Byte())
            End Get
        End Property

        Friend ReadOnly Property pumpkin() As Byte()
            Get
                Return CType(ResourceManager.GetObject("pumpkin"), Byte())
            End Get
        End Property

        Friend ReadOnly Property tomato() As Byte()
            Get
                Return CType(ResourceManager.GetObject("tomato"), Byte())
            End Get
        End Property

        Friend ReadOnly Property DataTem_00() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_00"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_01"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_02() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_02"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_03() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_03"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_04() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_04"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_05() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_05"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_06() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_06"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_07() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_07"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_09() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_09"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_39() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_39"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_40() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_40"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataTem_41() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataTem_41"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Echarts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Echarts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_AutoUpdate() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_AutoUpdate"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_DataTable() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_DataTable"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Export() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Export"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_FormatTable() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_FormatTable"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Help() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Help"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Knowledge() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Knowledge"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Markers() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Markers"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_NewVersion() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_NewVersion"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Reload() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Reload"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Remove() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Remove"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Sample() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Sample"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_SaveAs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_SaveAs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Setting() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Setting"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_ShowDW() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_ShowDW"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Stop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Stop"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICO_Theme() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICO_Theme"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme9"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme10"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme11"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme12() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme12"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme13() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme13"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme14() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("theme14"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
