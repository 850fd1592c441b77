' Stand-in for Add-in Express (AddinExpress.MSO): the add-in module base class and its events, the
' ribbon controls as the add-in's designer builds them, and the Excel application events. Office's
' part is played by the Excel stand-in program: it calls OnConnection as Office loads an add-in,
' and Click / SelectItem as Office raises a ribbon control's event. COM registration has no meaning
' here.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports Excel = Microsoft.Office.Interop.Excel

Namespace AddinExpress.MSO

    Public Enum ADXOfficeHostApp
        ohaExcel = 1
    End Enum

    Public Enum ADXRibbons
        msrExcelWorkbook = 524288
    End Enum

    Public Enum ADXRibbonXControlSize
        RibbonXControlSizeRegular = 0
        RibbonXControlSizeLarge = 1
    End Enum

    Public Interface IRibbonControl
        ReadOnly Property Id As String
    End Interface

    Public Class ADXAddinModule
        Inherits Component

        Private Shared current As ADXAddinModule

        Public Event AddinInitialize As EventHandler

        Public Property AddinName As String
        Public Property SupportedApps As ADXOfficeHostApp
        Public Property HostApplication As Object

        Public Shared ReadOnly Property CurrentInstance As ADXAddinModule
            Get
                Return current
            End Get
        End Property

        Public Overridable Function GetContainer() As IContainer
            Return Nothing
        End Function

        Public Shared Sub ADXRegister(t As Type)
        End Sub

        Public Shared Sub ADXUnregister(t As Type)
        End Sub

        Public Overridable Sub UninstallControls()
        End Sub

        ''' <summary>Excel disables FileNewDefault while a cell is being edited.</summary>
        Public Function GetRibbonControlEnabled(idMso As String) As Boolean
            Return Not (idMso = "FileNewDefault" AndAlso DirectCast(HostApplication, Excel.Application).EditMode)
        End Function

        ''' <summary>What Office does when it loads the add-in: hands it the application, joins the
        ''' application events, raises AddinInitialize, then creates the Excel task panes.</summary>
        Public Sub OnConnection(application As Object)
            HostApplication = application
            current = Me
            For Each c In GetContainer().Components.OfType(Of ADXExcelAppEvents)()
                c.Connect(DirectCast(application, Excel.Application))
            Next
            RaiseEvent AddinInitialize(Me, EventArgs.Empty)
            For Each m In GetContainer().Components.OfType(Of AddinExpress.XL.ADXExcelTaskPanesManager)()
                m.CreatePanes(Me.GetType().Assembly)
            Next
        End Sub

        ''' <summary>The ribbon tabs the add-in's designer made, for the host to show.</summary>
        Public Function RibbonTabs() As IEnumerable(Of ADXRibbonTab)
            Return GetContainer().Components.OfType(Of ADXRibbonTab)()
        End Function
    End Class

    Public Class ADXExcelAppEvents
        Inherits Component

        Public Event AfterCalculate As EventHandler

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Friend Sub Connect(application As Excel.Application)
            AddHandler application.AfterCalculate, Sub() RaiseEvent AfterCalculate(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>What every ribbon control has; Changed tells the host to redraw it.</summary>
    Public Class ADXRibbonControl
        Inherits Component
        Implements IRibbonControl

        Private shown As Boolean = True
        Private usable As Boolean = True

        Public Event Changed As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Caption As String
        Public Property Id As String Implements IRibbonControl.Id
        Public Property Glyph As Image
        Public Property ImageTransparentColor As Color
        Public Property Ribbons As ADXRibbons
        Public Property Size As ADXRibbonXControlSize

        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(value As Boolean)
                shown = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return usable
            End Get
            Set(value As Boolean)
                usable = value
                OnChanged()
            End Set
        End Property

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ADXRibbonTab
        Inherits ADXRibbonControl

        Public ReadOnly Property Controls As New List(Of ADXRibbonControl)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ADXRibbonGroup
        Inherits ADXRibbonControl

        Public ReadOnly Property Controls As New List(Of ADXRibbonControl)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ADXRibbonItem
        Inherits ADXRibbonControl

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ADXRibbonItems
        Inherits Collection(Of ADXRibbonItem)

        Public Shadows Function Add(item As ADXRibbonItem) As ADXRibbonItem
            MyBase.Add(item)
            Return item
        End Function
    End Class

    Public Class ADXRibbonButton
        Inherits ADXRibbonControl

        Private down As Boolean

        Public Event OnClick(sender As Object, control As IRibbonControl, pressed As Boolean)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property ToggleButton As Boolean

        Public Property Pressed As Boolean
            Get
                Return down
            End Get
            Set(value As Boolean)
                down = value
                OnChanged()
            End Set
        End Property

        ''' <summary>As Office does: a toggle button's Pressed flips first, then OnClick.</summary>
        Public Sub Click()
            If ToggleButton Then Pressed = Not Pressed
            RaiseEvent OnClick(Me, Me, Pressed)
        End Sub
    End Class

    Public Class ADXRibbonGallery
        Inherits ADXRibbonControl

        Public Event OnAction(sender As Object, control As IRibbonControl, selectedId As String, selectedIndex As Integer)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property Columns As Integer
        Public Property Rows As Integer
        Public Property ItemHeight As Integer
        Public Property ItemWidth As Integer
        Public Property ShowItemCaption As Boolean
        Public ReadOnly Property Items As New ADXRibbonItems
        Public Property SelectedItemIndex As Integer
        Public Property SelectedItemId As String

        ''' <summary>As Office does: the selection is set first, then OnAction.</summary>
        Public Sub SelectItem(index As Integer)
            SelectedItemIndex = index
            SelectedItemId = Items(index).Id
            RaiseEvent OnAction(Me, Me, SelectedItemId, index)
        End Sub
    End Class

End Namespace
