Partial Public Class AddinModule
	Inherits AddinExpress.MSO.ADXAddinModule
	
    #Region "ADX Add-in Module - Ribbon Items"
	
	Friend WithEvents AdxRibbonButton823 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton824 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton825 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton826 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton827 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonMenu44 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonButton828 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton829 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonMenu45 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu46 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonButton835 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton836 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton830 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton831 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton832 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton833 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton834 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton837 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton838 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonMenu60 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu51 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu52 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu53 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu55 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu59 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu56 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu57 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu48 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu50 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu54 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu58 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonMenu62 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonButton880 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton881 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton882 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton883 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton884 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton885 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton886 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton887 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton888 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton889 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton890 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton891 As AddinExpress.MSO.ADXRibbonButton
	
    #End Region
	
End Class
