Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Private WithEvents Rib_DataCharts As AddinExpress.MSO.ADXRibbonTab
    Friend WithEvents Group_Charts As AddinExpress.MSO.ADXRibbonGroup
    Friend WithEvents Gly_DataTem As AddinExpress.MSO.ADXRibbonGallery
    Friend WithEvents Btn_FormatTable As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Gly_Theme As AddinExpress.MSO.ADXRibbonGallery
    Friend WithEvents Btn_Echarts As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_Setting As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_ReloadEchart As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Group_Tools As AddinExpress.MSO.ADXRibbonGroup
    Friend WithEvents Btn_AutoUpdate As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_SaveHtml As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_SavePic As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_About As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_ChartWin As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents DataTem_00 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_01 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_02 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_03 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme1 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme2 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme3 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme4 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme5 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme6 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme7 As AddinExpress.MSO.ADXRibbonItem
    Private WithEvents TPanesManager_Charts As AddinExpress.XL.ADXExcelTaskPanesManager
    Friend WithEvents ExcelTPanes_Charts As AddinExpress.XL.ADXExcelTaskPanesCollectionItem

    Private WithEvents ExcelEvents_DataCharts As AddinExpress.MSO.ADXExcelAppEvents
    Friend WithEvents SaveFileDialog_Html As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog_Pic As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Charttheme8 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme9 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme10 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme11 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme12 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme13 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme14 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Btn_Purchase As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents DataTem_04 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_05 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_06 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_07 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_08 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_09 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_10 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Btn_CNewVersion As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Gly_CMarkers As AddinExpress.MSO.ADXRibbonGallery
    Friend WithEvents DataTem_11 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Btn_Sample As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_Stop As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_ClaerData As AddinExpress.MSO.ADXRibbonButton
End Class
