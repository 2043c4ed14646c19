Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " ADD-IN EXPRESS DESIGNER-GENERATED CODE - DO NOT MODIFY "

    Friend WithEvents AdxRibbonButton787 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton788 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton789 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton790 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton791 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton792 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton793 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton794 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton795 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton796 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton797 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton798 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton799 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton800 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton801 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton802 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton803 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton804 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton805 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton806 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton807 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton808 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton809 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton810 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton811 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton812 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton813 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton814 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton815 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton816 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton817 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton818 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton819 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton820 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton821 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu43 As AddinExpress.MSO.ADXRibbonMenu
#End Region

End Class
