' Stand-in for Add-in Express' Excel task panes (AddinExpress.XL): the manager creates each pane from
' its TaskPaneClassName when the add-in is loaded; a pane is a Windows Forms form that the Excel
' stand-in program docks beside the sheet.
Imports System.ComponentModel
Imports System.Reflection

Namespace AddinExpress.XL

    Public Enum ADXExcelAllowedDropPositions
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum ADXExcelTaskPanePosition
        Left = 0
        Top = 1
        Right = 2
        Bottom = 3
    End Enum

    Public Enum ADXRegionState
        Hidden = 0
        Normal = 1
        Minimized = 2
    End Enum

    Public Class ADXExcelTaskPane
        Inherits Form

        Public Sub New()
            TopLevel = False
            FormBorderStyle = FormBorderStyle.None
        End Sub

        Public Property RegionState As ADXRegionState
            Get
                Return If(Visible, ADXRegionState.Normal, ADXRegionState.Hidden)
            End Get
            Set(value As ADXRegionState)
                Visible = value <> ADXRegionState.Hidden
            End Set
        End Property
    End Class

    Public Class ADXExcelTaskPanesCollectionItem
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AllowedDropPositions As ADXExcelAllowedDropPositions
        Public Property AlwaysShowHeader As Boolean
        Public Property IsDragDropAllowed As Boolean
        Public Property Position As ADXExcelTaskPanePosition
        Public Property TaskPaneClassName As String
        Public Property TaskPaneInstance As ADXExcelTaskPane
    End Class

    Public Class ADXExcelTaskPanesManager
        Inherits Component

        Public ReadOnly Property Items As New List(Of ADXExcelTaskPanesCollectionItem)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The owner is the module whose container holds this manager; it creates the panes.</summary>
        Public Sub SetOwner(owner As AddinExpress.MSO.ADXAddinModule)
        End Sub

        Friend Sub CreatePanes(addin As Assembly)
            For Each item In Items
                item.TaskPaneInstance = DirectCast(Activator.CreateInstance(addin.GetType(item.TaskPaneClassName, True)), ADXExcelTaskPane)
            Next
        End Sub
    End Class

End Namespace
