Partial Public Class AddinModule
	Inherits AddinExpress.MSO.ADXAddinModule
	
	#Region "ADX Add-in Module"

	Friend WithEvents AdxRibbonButton715 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton716 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton717 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton718 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton719 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton720 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton721 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton722 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton723 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton724 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton725 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton726 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton727 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton728 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton729 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton730 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton731 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton732 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton733 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton734 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton735 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton736 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton737 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton738 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton739 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton740 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton741 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton742 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton743 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton744 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton745 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton746 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton747 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton748 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton749 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton750 As AddinExpress.MSO.ADXRibbonButton
	#End Region
End Class
