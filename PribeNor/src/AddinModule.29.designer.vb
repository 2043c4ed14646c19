Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Friend WithEvents "
    Friend WithEvents AdxRibbonButton672 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton673 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton674 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton675 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton676 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton677 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton678 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton679 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton680 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton681 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton682 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton683 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton684 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton839 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton840 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton841 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton842 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton843 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton844 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton845 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton846 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton847 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton848 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton849 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton850 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton851 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton852 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton853 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton854 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton855 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton856 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton857 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu103 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton858 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton859 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton860 As AddinExpress.MSO.ADXRibbonButton
#End Region

End Class
