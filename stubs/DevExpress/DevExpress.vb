' Stand-in for DevExpress' TrackBarControl (DevExpress.XtraEditors, DevExpress.Utils) on the Windows
' Forms TrackBar: EditValue and Value, the Properties that the Settings dialog's designer sets, and
' EditValueChanged raised whenever the value changes.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    Public Class AppearanceOptions
        Public Property UseTextOptions As Boolean
    End Class

    Public Class AppearanceObject
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The track bar's Properties: range and ticks pass on to the TrackBar itself.</summary>
    Public Class RepositoryItemTrackBar
        Implements ISupportInitialize

        Private ReadOnly bar As TrackBar

        Public Sub New(owner As TrackBar)
            bar = owner
        End Sub

        ''' <summary>
        ''' BorderStyle and LabelAppearance are only stored in this stub and never change the drawn
        ''' bar, unlike DevExpress, where they set the border and the label look.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property LabelAppearance As New DevExpress.Utils.AppearanceObject

        Public Property Minimum As Integer
            Get
                Return bar.Minimum
            End Get
            Set(value As Integer)
                bar.Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return bar.Maximum
            End Get
            Set(value As Integer)
                bar.Maximum = value
            End Set
        End Property

        Public Property LargeChange As Integer
            Get
                Return bar.LargeChange
            End Get
            Set(value As Integer)
                bar.LargeChange = value
            End Set
        End Property

        Public Property TickStyle As TickStyle
            Get
                Return bar.TickStyle
            End Get
            Set(value As TickStyle)
                bar.TickStyle = value
            End Set
        End Property

        ''' <summary>
        ''' Empty here, so each designer setting takes effect at once, unlike DevExpress, which
        ''' batches property changes between BeginInit and EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class TrackBarControl
        Inherits TrackBar

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
        Public Property ShowToolTips As Boolean

        Public Sub New()
            Properties = New DevExpress.XtraEditors.Repository.RepositoryItemTrackBar(Me)
            AddHandler ValueChanged, Sub(sender, e) RaiseEvent EditValueChanged(Me, e)
        End Sub

        ''' <summary>The value as an object; Nothing leaves the bar where it is.</summary>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                If v IsNot Nothing Then Value = CInt(v)
            End Set
        End Property
    End Class

End Namespace
