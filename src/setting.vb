Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tbox_RelationLineWidth As TextBox
    Friend WithEvents TBar_RelationLineWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label183 As Label
    Friend WithEvents ComBox_RelationRoam As ComboBox
    Friend WithEvents Label178 As Label
    Friend WithEvents ComBox_RelationType As ComboBox
    Friend WithEvents Label212 As Label
    Friend WithEvents ComBox_ReSymbolType As ComboBox
    Friend WithEvents Label213 As Label
    Friend WithEvents ComBox_RotateLabel As ComboBox
    Friend WithEvents Label216 As Label
    Friend WithEvents Label215 As Label
    Friend WithEvents Tbox_ReSymbolFrame As TextBox
    Friend WithEvents TBar_ReSymbolFrame As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label214 As Label
    Friend WithEvents Tbox_Repulsion As TextBox
    Friend WithEvents TBar_Repulsion As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Btn_CreateDefault As Button
    Friend WithEvents ComBox_xAxis_AutoValue As ComboBox
    Friend WithEvents Label172 As Label
    Friend WithEvents Label192 As Label
    ''' <summary>
    ''' Tbox_xAxis_SplitNum, Tbox_xAxis_MaxValue and Tbox_xAxis_MinValue likewise have no track bar.
    ''' Their text can be empty or non-numeric when it is read.
    ''' </summary>
    Friend WithEvents Tbox_xAxis_SplitNum As TextBox
    Friend WithEvents Label195 As Label
    Friend WithEvents Tbox_xAxis_MaxValue As TextBox
    Friend WithEvents Label206 As Label
    Friend WithEvents Tbox_xAxis_MinValue As TextBox
    Friend WithEvents TPage_Charts_Pictorial As TabPage
    Friend WithEvents Label189 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Label188 As Label
    Friend WithEvents Tbox_PBarWidth As TextBox
    Friend WithEvents TBar_PBarWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_PSymbolType As ComboBox
    Friend WithEvents TPage_Charts_WordCloud As TabPage
    Friend WithEvents Label196 As Label
    Friend WithEvents ComBox_MaskType As ComboBox
    Friend WithEvents Label193 As Label
    Friend WithEvents Label194 As Label
    ''' <summary>
    ''' The maximum and minimum font sizes are separate controls, and nothing in these declarations
    ''' keeps the maximum at or above the minimum.
    ''' </summary>
    Friend WithEvents TBox_CloudFontSizeMax As TextBox
    Friend WithEvents TBar_CloudFontSizeMax As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label190 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents TBox_CloudFontSizeMin As TextBox
    Friend WithEvents TBar_CloudFontSizeMin As DevExpress.XtraEditors.TrackBarControl

    ''' <summary>
    ''' ExcelApp is a plain Public field, so it is Nothing until a caller assigns it, and any member
    ''' that uses it has to run after that assignment. It is not declared WithEvents, so Excel
    ''' application events cannot be wired to it with Handles clauses. It holds an interop reference
    ''' to the running Excel application for as long as this form object stays reachable.
    ''' </summary>
    Public ExcelApp As Microsoft.Office.Interop.Excel.Application

End Class
