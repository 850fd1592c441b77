' Sets up the Excel add-in: on initialization it makes sure C:\DataCharts exists, rewrites
' Setting.ini and Charts.html from embedded resources when they are missing or carry a different
' version marker, loads settings and icons, and finally asks a remote feed for the current
' version. The public fields hold state for other code, reachable through CurrentInstance.
Imports AddinExpress.MSO
Imports AddinExpress.XL
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Excel
Imports System.Windows.Forms
Imports System.Net.WebClient
Imports System.IO
Imports Microsoft.Win32
Imports System.Xml

<System.Runtime.InteropServices.Guid("48B65958-2F20-4B5C-8E79-0BEB7C827E66"), System.Runtime.InteropServices.ProgId("DataCharts.AddinModule")>
Partial Public Class AddinModule
    Inherits ADXAddinModule

    Public DataNum As Integer
    Public myChart As String
    Public legendtmpStr As String
    Public ChartWin As ChartWin
    Public Sheet As Worksheet
    Public ChartsPane As ChartsPane
    Public processWin As processWin

    Private components As System.ComponentModel.IContainer

#Region " Add-in Express automatic code "

    ' Required by Add-in Express - do not modify
    ' the methods within this region

    Public Overrides Function GetContainer() As System.ComponentModel.IContainer
        ' Created on first call only, so every later call returns the same container.
        If components Is Nothing Then
            components = New System.ComponentModel.Container
        End If
        GetContainer = components
    End Function

    ''' <summary>
    ''' Runs when the assembly is registered for COM, and hands the work to the Add-in Express
    ''' registration.
    ''' </summary>
    <System.Runtime.InteropServices.ComRegisterFunction()> _
    Public Shared Sub AddinRegister(ByVal t As Type)
        ADXAddinModule.ADXRegister(t)
    End Sub

    <System.Runtime.InteropServices.ComUnregisterFunction()> _
    Public Shared Sub AddinUnregister(ByVal t As Type)
        ADXAddinModule.ADXUnregister(t)
    End Sub

    Public Overrides Sub UninstallControls()
        MyBase.UninstallControls()
    End Sub

#End Region

    ' The running instance of the add-in module
    Public Shared Shadows ReadOnly Property CurrentInstance() As AddinModule
        Get
            ' Throws InvalidCastException if the running module is not an AddinModule.
            Return CType(ADXAddinModule.CurrentInstance, AddinModule)
        End Get
    End Property

    ' Use this property to access the Excel running instance
    Public ReadOnly Property ExcelApp() As Microsoft.Office.Interop.Excel._Application
        Get
            Return CType(Me.HostApplication, Microsoft.Office.Interop.Excel._Application)
        End Get
    End Property

    Private Sub ThisAddIn_Startup() Handles Me.AddinInitialize
        Dim b, d As Boolean
        d = My.Computer.FileSystem.DirectoryExists("C:\DataCharts")
        If d = False Then
            My.Computer.FileSystem.CreateDirectory("C:\DataCharts")
        End If

        b = My.Computer.FileSystem.FileExists("C:\DataCharts\Setting.ini")
        If b = False Then
            My.Computer.FileSystem.WriteAllText("C:\DataCharts\Setting.ini", My.Resources.Setting, False)
        Else
            ' The first line of Setting.ini holds its version; an empty file still yields one
            ' empty element here.
            Dim linesClip() As String = Split(My.Computer.FileSystem.ReadAllText("C:\DataCharts\Setting.ini"), vbCrLf)
            Dim versionFile As String = linesClip(0)
            ' Reads as (versionFile = versionInner.ToString) = False, so the user's settings are
            ' replaced by the defaults whenever the versions differ.
            If versionFile = versionInner.ToString = False Then
                My.Computer.FileSystem.WriteAllText("C:\DataCharts\Setting.ini", My.Resources.Setting, False)
            End If


        End If
        pushFiles("C:\DataCharts")
        pushFilesC()
        ' Runs after Setting.ini has been written or kept above, so the settings loaded are the
        ' user's own, or the defaults just written.
        LoadSetting()

        b = My.Computer.FileSystem.FileExists("C:\DataCharts\Charts.html")
        If b = False Then
            PushHtml("C:\DataCharts\Charts.html")
        Else
            ' The second line of Charts.html is expected to hold the version as an HTML comment,
            ' for example <!--12--> when versionInner is 12.
            Dim linesClip() As String = Split(My.Computer.FileSystem.ReadAllText("C:\DataCharts\Charts.html"), vbCrLf)
            Dim versionFile As String = linesClip(1)
            If versionFile = "<!--" & versionInner & "-->" = False Then
                PushHtml("C:\DataCharts\Charts.html")
            End If
        End If

        LoadIcons()

        updateCheck()
    End Sub

    Private Sub updateCheck()
        Try
            Dim xmlr As XmlReader
            Dim textstr As String
            Dim s As String
            ' The VersionUrl app setting wins, and the fixed address is used only when that key is
            ' absent.
            xmlr = Xml.XmlReader.Create(If(Configuration.ConfigurationManager.AppSettings("VersionUrl"), "http://203.0.113.10:8080/datamap/version?productType=dcharts"))
            textstr = ""
            Do While xmlr.Read()
                If xmlr.NodeType = XmlNodeType.Text Then
                    ' Text nodes are joined with "_" separators, so <v>2.1</v><d>x</d> gives
                    ' "2.1_x_".
                    textstr = textstr & xmlr.Value & "_"
                End If
            Loop
            xmlr.Close()
            ' Keeps only the first text node, "2.1" in that example; a value that itself contains
            ' "_" is cut at it.
            s = Split(textstr, "_")(0)
            ' Any difference from version, older or newer, shows the button.
            If s = version = False Then
                Me.Btn_CNewVersion.Visible = True
            End If
        Catch ex As Exception
            ' Any failure, such as no network, is shown to the user during startup.
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
