' Holds the chart program's settings as public module fields and fills them from a fixed-path text
' file, where each value is picked by its line position rather than by the key before its colon.
' Any code that reads the fields depends on LoadSetting having run first; until then the String
' fields are Nothing and the Integer fields are 0. If a line is added, removed or reordered in the
' file, the line indices in LoadSetting have to move with it. The module also provides a wait that
' keeps the UI responsive, a number derived from a user ID, and the hardware address of the first
' network interface.
Imports System.Windows.Forms
Imports System.Drawing

Module Module_DataCharts
#Region "ChartModule"
    'Legend
    Public LegendPadding As Integer
    Public LegendWidth As Integer
    Public LegendHeight As Integer
    Public LegendGap As Integer
    Public LegendFontSize As Integer

    'ChartModule
    Public View_LeftUpX As Integer
    Public View_LeftUpY As Integer
    Public View_RightBottomX As Integer
    Public View_RightBottomY As Integer

    'Title
    Public TitlePadding As Integer
    Public TitleItemGap As Integer
    Public TitleTextSize As Integer
    Public TitleSubTextSize As Integer

    'Common
    Public symbolSize As Integer
    Public AnimationTime As Integer
    Public ExportPhotoSize As Integer

    'Color
    Public MapColorAuto As String
    Public MapBackColorAuto As String
    Public FrameColorAuto As String
    Public MapColor As String
    Public MapBackColor As String
    Public FrameColor As String


    'Map
    Public MapCenterLng As String
    Public MapCenterLat As String
    Public MapZomSize As String


    'Cloud Setting
    Public PSymbolType As String
    Public PBarWidth As String
    Public CloudFontSizeMin As String
    Public CloudFontSizeMax As String
    Public MaskType As String

    'Migrate Set
    Public MigrateSymbol As String
    Public MSymbolSize As String
    Public MigrateLineWidth As String
    Public MigrateSpeed As String
    Public MigrateCurve As String

    'Map
    Public MapLabelFontSize As String

    'Relation Setting
    Public ReSymbolType As String
    Public RotateLabel As String
    Public Repulsion As String
    Public ReSymbolFrame As String

    'Setting
    Public RelationType As String
    Public RelationRoam As String
    Public RelationLineWidth As String
    Public RelationLineCurve As String
    Public ChartType As String
    Public LineCurve As String
    Public BGColor As String
    Public InitialAnimation As String
    Public AnimationType As String
    Public ExportOnline As String
    Public xAxis_MinValue As String
    Public xAxis_MaxValue As String
    Public xAxis_SplitNum As String
    Public xAxis_AutoValue As String
    Public MapTotalPoint As String
    Public MigrateSymbolAngel As String
#End Region

#Region "CommonSetting"
    'Tool
    Public Tool_PosX As String
    Public Tool_PosY As String
    Public Tool_PosType As String
    Public ToolShow As String
    Public ToolZoom As String
    Public ToolMagic As String
    Public ToolRestore As String

    'Legend
    Public LegendShow As String
    Public LegendSelectType As String
    Public Legend_PosX As String
    Public Legend_PosY As String
    Public Legend_PosType As String

    'Title
    Public TitleShow As String
    Public Title_PosX As String
    Public Title_PosY As String

    'Setting
    Public clearSheet As String
    Public sampelData As String

    'Common
    Public SymbolType As String
    Public SymbolFrame As String
    Public SymbolAngle As String
    Public LineWidth As String

    'Bar
    Public Bar_DisTong As String
    Public Bar_DisBTong As String

    'Label
    Public DataLableShow As String
    Public DataLablePos As String
    Public LableFontSize As String

    'Radar
    Public BackShapType As String

    'Axis
    Public RadarAxisShow As String
    Public RadarAxisLabelShow As String
    Public RadaGridShow As String
    Public RadarAxisType As String
    Public RadaGridType As String
    Public RSymbolType As String
    Public RadarAxisWidth As String
    Public RadaGridWidth As String
    Public RSymbolSize As String
    Public RSymbolAngle As String

    'Radar Center
    Public RadarCenterX As String
    Public RadarCenterY As String
    Public RadarRadius As String
    Public RadarStartAngle As String
    Public RadarSplitNum As String


    'xaxis
    Public xAxis_Pos As String
    Public xAxis_Name As String
    Public xAxis_Gap As String
    Public xAxis_LineShow As String
    Public xAxis_LableShow As String
    Public xAxis_GridShow As String
    Public xAxis_GridType As String
    Public xAxis_RegionShow As String

    Public xAxis_NameSize As Integer
    Public xAxis_LineWidth As Integer
    Public xAxis_LableGap As Integer
    Public xAxis_LableAngle As Integer
    Public xAxis_LLGap As Integer
    Public xAxis_LableFontSize As Integer
    Public xAxis_GridWidth As Integer

    'Scatter
    Public SSymbolAuto As String

    'RadarBase
    Public ChartTypeB As String
    Public stackShowB As String

    'Pie
    Public roseTypeShow As String
    Public roseType As String
    Public PieselectMode As String
    Public labelLine_Show As String

    Public SSymbolType As String
    Public stackShow As String
    Public xAxis_TickShow As String
    Public yAxis_TickShow As String
    Public AreaShow As String
    Public yAxis_AutoValue As String

    'VisualMap
    Public ZoomShow As String
    Public VisualMapShow As String
    Public VisualMapType As String
    Public VisualMapTopLabel As String
    Public VisualMapBottomLabel As String

    'yaxis
    Public yAxis_Pos As String
    Public yAxis_Name As String
    Public yAxis_Gap As String
    Public yAxis_LineShow As String
    Public yAxis_LableShow As String
    Public yAxis_GridShow As String
    Public yAxis_GridType As String
    Public yAxis_RegionShow As String

    Public DisTong As Integer
    Public DisBTong As Integer
    Public BarWidth As Integer
    Public PieCenterX As Integer
    Public PieCenterY As Integer
    Public PieRadiusInner As Integer
    Public PieRadiusOuter As Integer
    Public StartAngle As Integer
    Public SlectOffset As Integer
    Public SSymbolFrame As Integer
    Public SSymbolAngle As Integer
    Public VisualMapMinValue As Integer
    Public VisualMapMaxValue As Integer
    Public VisualMapSplitNum As Integer
    Public yAxis_MinValue As Integer
    Public yAxis_MaxValue As Integer
    Public yAxis_SplitNum As Integer
    Public yAxis_NameSize As Integer
    Public yAxis_LineWidth As Integer
    Public yAxis_LableGap As Integer
    Public yAxis_LableAngle As Integer
    Public yAxis_LLGap As Integer
    Public yAxis_LableFontSize As Integer
    Public yAxis_GridWidth As Integer
#End Region


    ''' <summary>
    ''' Milliseconds since the system started, read into a signed Integer; Delay measures elapsed
    ''' time against it.
    ''' </summary>
    Private Function timeGetTime() As Integer
        Return Environment.TickCount
    End Function

    ''' <summary>
    ''' CStr formats 2.4 with the current culture, so the text uses that culture's decimal
    ''' separator.
    ''' </summary>
    Public version As String = CStr(2.4)
    Public versionInner As Integer = 1200


    ''' <summary>
    ''' Busy-waits for the given number of seconds while pumping window messages. Because of
    ''' DoEvents, clicks and other UI events can run, and re-enter calling code, before Delay
    ''' returns.
    ''' </summary>
    Public Sub Delay(ByVal Second As Single)
        Dim t As Integer
        t = timeGetTime()
        ' The limit is computed as a Single. For example, Delay(1.5) starting at tick 20000 loops
        ' until TickCount reaches 21500. A zero or negative argument returns at once because the
        ' first comparison already fails.
        Do While timeGetTime() < t + Second * 1000
            Application.DoEvents()
        Loop

    End Sub


    ''' <summary>
    ''' Fills the setting fields from the settings file. Each field is tied to one line index, and
    ''' the key text before each colon is never compared, so a file whose lines are out of order
    ''' loads values into the wrong fields without any error.
    ''' </summary>
    Public Sub LoadSetting()
        Try
            ' A missing or unreadable file throws here, and control goes straight to the message
            ' box without changing any field.
            Dim AllSetting As String = My.Computer.FileSystem.ReadAllText("C:\DataCharts\Setting.ini")

            ' The file is split on CRLF, and index 0 is never read, so the first line can hold
            ' anything. Each line's value is the text between its first and second colon:
            ' "LineCurve:true" gives "true", and "x:12:30" gives "12". A line with no colon, a
            ' file with fewer than 163 lines, or LF-only line endings raises an exception that
            ' lands in the Catch.
            ChartType = Split(Split(AllSetting, vbCrLf)(1), ":")(1)
            LineCurve = Split(Split(AllSetting, vbCrLf)(2), ":")(1)
            ' CInt rounds fractional text to the nearest integer, with halves going to even, and
            ' throws on text that is not numeric. Either way the Integer fields depend on clean
            ' numbers in the file.
            symbolSize = CInt(Split(Split(AllSetting, vbCrLf)(3), ":")(1))
            InitialAnimation = Split(Split(AllSetting, vbCrLf)(4), ":")(1)
            AnimationTime = CInt(Split(Split(AllSetting, vbCrLf)(5), ":")(1))
            AnimationType = Split(Split(AllSetting, vbCrLf)(6), ":")(1)
            SymbolFrame = Split(Split(AllSetting, vbCrLf)(7), ":")(1)
            SymbolAngle = Split(Split(AllSetting, vbCrLf)(8), ":")(1)
            LineWidth = Split(Split(AllSetting, vbCrLf)(9), ":")(1)
            Bar_DisTong = Split(Split(AllSetting, vbCrLf)(10), ":")(1)
            Bar_DisBTong = Split(Split(AllSetting, vbCrLf)(11), ":")(1)
            DataLableShow = Split(Split(AllSetting, vbCrLf)(12), ":")(1)
            DataLablePos = Split(Split(AllSetting, vbCrLf)(13), ":")(1)
            LableFontSize = Split(Split(AllSetting, vbCrLf)(14), ":")(1)
            SymbolType = Split(Split(AllSetting, vbCrLf)(15), ":")(1)
            ExportOnline = Split(Split(AllSetting, vbCrLf)(16), ":")(1)
            ExportPhotoSize = CInt(Split(Split(AllSetting, vbCrLf)(17), ":")(1))
            clearSheet = Split(Split(AllSetting, vbCrLf)(18), ":")(1)
            sampelData = Split(Split(AllSetting, vbCrLf)(19), ":")(1)

            TitleShow = Split(Split(AllSetting, vbCrLf)(20), ":")(1)
            Title_PosX = Split(Split(AllSetting, vbCrLf)(21), ":")(1)
            Title_PosY = Split(Split(AllSetting, vbCrLf)(22), ":")(1)
            TitlePadding = CInt(Split(Split(AllSetting, vbCrLf)(23), ":")(1))
            TitleItemGap = CInt(Split(Split(AllSetting, vbCrLf)(24), ":")(1))
            TitleTextSize = CInt(Split(Split(AllSetting, vbCrLf)(25), ":")(1))
            TitleSubTextSize = CInt(Split(Split(AllSetting, vbCrLf)(26), ":")(1))
            View_LeftUpX = CInt(Split(Split(AllSetting, vbCrLf)(27), ":")(1))
            View_LeftUpY = CInt(Split(Split(AllSetting, vbCrLf)(28), ":")(1))
            View_RightBottomX = CInt(Split(Split(AllSetting, vbCrLf)(29), ":")(1))
            View_RightBottomY = CInt(Split(Split(AllSetting, vbCrLf)(30), ":")(1))
            LegendShow = Split(Split(AllSetting, vbCrLf)(31), ":")(1)
            LegendSelectType = Split(Split(AllSetting, vbCrLf)(32), ":")(1)
            Legend_PosX = Split(Split(AllSetting, vbCrLf)(33), ":")(1)
            Legend_PosY = Split(Split(AllSetting, vbCrLf)(34), ":")(1)
            Legend_PosType = Split(Split(AllSetting, vbCrLf)(35), ":")(1)
            LegendPadding = CInt(Split(Split(AllSetting, vbCrLf)(36), ":")(1))
            LegendWidth = CInt(Split(Split(AllSetting, vbCrLf)(37), ":")(1))
            LegendHeight = CInt(Split(Split(AllSetting, vbCrLf)(38), ":")(1))
            LegendGap = CInt(Split(Split(AllSetting, vbCrLf)(39), ":")(1))
            LegendFontSize = CInt(Split(Split(AllSetting, vbCrLf)(40), ":")(1))
            ToolShow = Split(Split(AllSetting, vbCrLf)(41), ":")(1)
            ToolZoom = Split(Split(AllSetting, vbCrLf)(42), ":")(1)
            ToolMagic = Split(Split(AllSetting, vbCrLf)(43), ":")(1)
            ToolRestore = Split(Split(AllSetting, vbCrLf)(44), ":")(1)
            Tool_PosX = Split(Split(AllSetting, vbCrLf)(45), ":")(1)
            Tool_PosY = Split(Split(AllSetting, vbCrLf)(46), ":")(1)
            Tool_PosType = Split(Split(AllSetting, vbCrLf)(47), ":")(1)

            xAxis_Pos = Split(Split(AllSetting, vbCrLf)(48), ":")(1)
            xAxis_Gap = Split(Split(AllSetting, vbCrLf)(49), ":")(1)
            xAxis_Name = Split(Split(AllSetting, vbCrLf)(50), ":")(1)
            xAxis_NameSize = CInt(Split(Split(AllSetting, vbCrLf)(51), ":")(1))
            xAxis_LineShow = Split(Split(AllSetting, vbCrLf)(52), ":")(1)
            xAxis_LineWidth = CInt(Split(Split(AllSetting, vbCrLf)(53), ":")(1))
            xAxis_LableShow = Split(Split(AllSetting, vbCrLf)(54), ":")(1)
            xAxis_LableGap = CInt(Split(Split(AllSetting, vbCrLf)(55), ":")(1))
            xAxis_LableAngle = CInt(Split(Split(AllSetting, vbCrLf)(56), ":")(1))
            xAxis_LLGap = CInt(Split(Split(AllSetting, vbCrLf)(57), ":")(1))
            xAxis_LableFontSize = CInt(Split(Split(AllSetting, vbCrLf)(58), ":")(1))
            xAxis_GridShow = Split(Split(AllSetting, vbCrLf)(59), ":")(1)
            xAxis_GridType = Split(Split(AllSetting, vbCrLf)(60), ":")(1)
            xAxis_GridWidth = CInt(Split(Split(AllSetting, vbCrLf)(61), ":")(1))
            xAxis_RegionShow = Split(Split(AllSetting, vbCrLf)(62), ":")(1)

            yAxis_Pos = Split(Split(AllSetting, vbCrLf)(63), ":")(1)
            yAxis_Gap = Split(Split(AllSetting, vbCrLf)(64), ":")(1)
            yAxis_Name = Split(Split(AllSetting, vbCrLf)(65), ":")(1)
            yAxis_NameSize = CInt(Split(Split(AllSetting, vbCrLf)(66), ":")(1))
            yAxis_LineShow = Split(Split(AllSetting, vbCrLf)(67), ":")(1)
            yAxis_LineWidth = CInt(Split(Split(AllSetting, vbCrLf)(68), ":")(1))
            yAxis_LableShow = Split(Split(AllSetting, vbCrLf)(69), ":")(1)
            yAxis_LableGap = CInt(Split(Split(AllSetting, vbCrLf)(70), ":")(1))
            yAxis_LableAngle = CInt(Split(Split(AllSetting, vbCrLf)(71), ":")(1))
            yAxis_LLGap = CInt(Split(Split(AllSetting, vbCrLf)(72), ":")(1))
            yAxis_LableFontSize = CInt(Split(Split(AllSetting, vbCrLf)(73), ":")(1))
            yAxis_GridShow = Split(Split(AllSetting, vbCrLf)(74), ":")(1)
            yAxis_GridType = Split(Split(AllSetting, vbCrLf)(75), ":")(1)
            yAxis_GridWidth = CInt(Split(Split(AllSetting, vbCrLf)(76), ":")(1))
            yAxis_RegionShow = Split(Split(AllSetting, vbCrLf)(77), ":")(1)
            yAxis_MinValue = CInt(Split(Split(AllSetting, vbCrLf)(78), ":")(1))
            yAxis_MaxValue = CInt(Split(Split(AllSetting, vbCrLf)(79), ":")(1))
            yAxis_SplitNum = CInt(Split(Split(AllSetting, vbCrLf)(80), ":")(1))
            ZoomShow = Split(Split(AllSetting, vbCrLf)(81), ":")(1)

            VisualMapShow = Split(Split(AllSetting, vbCrLf)(82), ":")(1)
            VisualMapType = Split(Split(AllSetting, vbCrLf)(83), ":")(1)
            VisualMapTopLabel = Split(Split(AllSetting, vbCrLf)(84), ":")(1)
            VisualMapBottomLabel = Split(Split(AllSetting, vbCrLf)(85), ":")(1)
            VisualMapMinValue = CInt(Split(Split(AllSetting, vbCrLf)(86), ":")(1))
            VisualMapMaxValue = CInt(Split(Split(AllSetting, vbCrLf)(87), ":")(1))
            VisualMapSplitNum = CInt(Split(Split(AllSetting, vbCrLf)(88), ":")(1))
            yAxis_AutoValue = Split(Split(AllSetting, vbCrLf)(89), ":")(1)

            xAxis_TickShow = Split(Split(AllSetting, vbCrLf)(90), ":")(1)
            yAxis_TickShow = Split(Split(AllSetting, vbCrLf)(91), ":")(1)
            AreaShow = Split(Split(AllSetting, vbCrLf)(92), ":")(1)
            stackShow = Split(Split(AllSetting, vbCrLf)(93), ":")(1)
            ChartTypeB = Split(Split(AllSetting, vbCrLf)(94), ":")(1)
            stackShowB = Split(Split(AllSetting, vbCrLf)(95), ":")(1)

            'Bar Setting
            DisTong = CInt(Split(Split(AllSetting, vbCrLf)(96), ":")(1))
            DisBTong = CInt(Split(Split(AllSetting, vbCrLf)(97), ":")(1))
            BarWidth = CInt(Split(Split(AllSetting, vbCrLf)(98), ":")(1))

            'Pie Setting
            roseTypeShow = Split(Split(AllSetting, vbCrLf)(99), ":")(1)
            roseType = Split(Split(AllSetting, vbCrLf)(100), ":")(1)
            PieselectMode = Split(Split(AllSetting, vbCrLf)(101), ":")(1)
            labelLine_Show = Split(Split(AllSetting, vbCrLf)(102), ":")(1)
            PieCenterX = CInt(Split(Split(AllSetting, vbCrLf)(103), ":")(1))
            PieCenterY = CInt(Split(Split(AllSetting, vbCrLf)(104), ":")(1))
            PieRadiusInner = CInt(Split(Split(AllSetting, vbCrLf)(105), ":")(1))
            PieRadiusOuter = CInt(Split(Split(AllSetting, vbCrLf)(106), ":")(1))
            StartAngle = CInt(Split(Split(AllSetting, vbCrLf)(107), ":")(1))
            SlectOffset = CInt(Split(Split(AllSetting, vbCrLf)(108), ":")(1))

            'Scatter Setting
            SSymbolType = Split(Split(AllSetting, vbCrLf)(109), ":")(1)
            SSymbolAuto = Split(Split(AllSetting, vbCrLf)(110), ":")(1)
            SSymbolFrame = CInt(Split(Split(AllSetting, vbCrLf)(111), ":")(1))
            SSymbolAngle = CInt(Split(Split(AllSetting, vbCrLf)(112), ":")(1))

            'Radar Setting
            BackShapType = Split(Split(AllSetting, vbCrLf)(113), ":")(1)
            RadarAxisShow = Split(Split(AllSetting, vbCrLf)(114), ":")(1)
            RadarAxisLabelShow = Split(Split(AllSetting, vbCrLf)(115), ":")(1)
            RadaGridShow = Split(Split(AllSetting, vbCrLf)(116), ":")(1)
            RadarAxisType = Split(Split(AllSetting, vbCrLf)(117), ":")(1)
            RadaGridType = Split(Split(AllSetting, vbCrLf)(118), ":")(1)
            RSymbolType = Split(Split(AllSetting, vbCrLf)(119), ":")(1)
            RadarAxisWidth = Split(Split(AllSetting, vbCrLf)(120), ":")(1)
            RadaGridWidth = Split(Split(AllSetting, vbCrLf)(121), ":")(1)
            RSymbolSize = Split(Split(AllSetting, vbCrLf)(122), ":")(1)
            RSymbolAngle = Split(Split(AllSetting, vbCrLf)(123), ":")(1)

            RadarCenterX = Split(Split(AllSetting, vbCrLf)(124), ":")(1)
            RadarCenterY = Split(Split(AllSetting, vbCrLf)(125), ":")(1)
            RadarRadius = Split(Split(AllSetting, vbCrLf)(126), ":")(1)
            RadarStartAngle = Split(Split(AllSetting, vbCrLf)(127), ":")(1)
            RadarSplitNum = Split(Split(AllSetting, vbCrLf)(128), ":")(1)

            'Relation Setting
            RelationType = Split(Split(AllSetting, vbCrLf)(129), ":")(1)
            RelationRoam = Split(Split(AllSetting, vbCrLf)(130), ":")(1)
            RelationLineWidth = Split(Split(AllSetting, vbCrLf)(131), ":")(1)
            RelationLineCurve = Split(Split(AllSetting, vbCrLf)(132), ":")(1)

            ReSymbolType = Split(Split(AllSetting, vbCrLf)(133), ":")(1)
            RotateLabel = Split(Split(AllSetting, vbCrLf)(134), ":")(1)
            Repulsion = Split(Split(AllSetting, vbCrLf)(135), ":")(1)
            ReSymbolFrame = Split(Split(AllSetting, vbCrLf)(136), ":")(1)

            'Cloud Setting
            PSymbolType = Split(Split(AllSetting, vbCrLf)(137), ":")(1)
            PBarWidth = Split(Split(AllSetting, vbCrLf)(138), ":")(1)
            CloudFontSizeMin = Split(Split(AllSetting, vbCrLf)(139), ":")(1)
            CloudFontSizeMax = Split(Split(AllSetting, vbCrLf)(140), ":")(1)
            MaskType = Split(Split(AllSetting, vbCrLf)(141), ":")(1)

            'Migrate Set
            MigrateSymbol = Split(Split(AllSetting, vbCrLf)(142), ":")(1)
            MSymbolSize = Split(Split(AllSetting, vbCrLf)(143), ":")(1)
            MigrateLineWidth = Split(Split(AllSetting, vbCrLf)(144), ":")(1)
            MigrateSpeed = Split(Split(AllSetting, vbCrLf)(145), ":")(1)
            MigrateCurve = Split(Split(AllSetting, vbCrLf)(146), ":")(1)

            'Map
            MapCenterLng = Split(Split(AllSetting, vbCrLf)(147), ":")(1)
            MapCenterLat = Split(Split(AllSetting, vbCrLf)(148), ":")(1)
            MapZomSize = Split(Split(AllSetting, vbCrLf)(149), ":")(1)
            MapLabelFontSize = Split(Split(AllSetting, vbCrLf)(150), ":")(1)
            MapColor = Split(Split(AllSetting, vbCrLf)(151), ":")(1)
            MapBackColor = Split(Split(AllSetting, vbCrLf)(152), ":")(1)
            FrameColor = Split(Split(AllSetting, vbCrLf)(153), ":")(1)

            'Color Setting
            MapColorAuto = Split(Split(AllSetting, vbCrLf)(154), ":")(1)
            MapBackColorAuto = Split(Split(AllSetting, vbCrLf)(155), ":")(1)
            FrameColorAuto = Split(Split(AllSetting, vbCrLf)(156), ":")(1)
            xAxis_MinValue = Split(Split(AllSetting, vbCrLf)(157), ":")(1)
            xAxis_MaxValue = Split(Split(AllSetting, vbCrLf)(158), ":")(1)
            xAxis_SplitNum = Split(Split(AllSetting, vbCrLf)(159), ":")(1)
            xAxis_AutoValue = Split(Split(AllSetting, vbCrLf)(160), ":")(1)
            MapTotalPoint = Split(Split(AllSetting, vbCrLf)(161), ":")(1)
            MigrateSymbolAngel = Split(Split(AllSetting, vbCrLf)(162), ":")(1)

        Catch ex As Exception
            ' Assignments are not rolled back, so after a failure the fields before the bad line
            ' hold new values and the later ones keep whatever they held before.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds an Integer from a user ID: the sum of each character's Asc code times a fixed factor,
    ''' plus a fixed offset. An empty ID skips the loop and returns the offset alone, and a Nothing
    ''' ID throws on Length. Reordering the characters gives the same result, because only their
    ''' codes are summed.
    ''' </summary>
    Public Function RegisterSN(ByVal User_ID As String) As Integer
        Dim SN As Integer = 0
        For i As Integer = 1 To User_ID.Length
            ' Asc maps characters outside ASCII through the system code page, so the same ID can
            ' give different sums on machines with different code pages. With integer overflow
            ' checking on, which is the default, a long enough ID makes the sum throw
            ' OverflowException.
            SN += Asc(Mid(User_ID, i, 1)) * 3385
        Next
        ' This addition can also overflow when SN is already large, under the same checking rule.
        Return SN + 1375406768 + 42826
    End Function

    ''' <summary>
    ''' Has no As clause, so it returns Object, which holds the String built below.
    ''' </summary>
    Public Function getMacAddress()
        Dim interfaces = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        ' Uses whichever interface GetAllNetworkInterfaces lists first. PhysicalAddress.ToString
        ' gives the address as uppercase hex digits with no separators, and an empty string for an
        ' interface without a hardware address. It throws IndexOutOfRangeException if no
        ' interfaces are returned.
        Return interfaces(0).GetPhysicalAddress().ToString()
    End Function

End Module
