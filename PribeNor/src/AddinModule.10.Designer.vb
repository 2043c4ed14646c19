Imports Microsoft.Office.Core
Imports System.Windows.Forms
Imports AddinExpress.MSO

Partial Public Class AddinModule
	Inherits AddinExpress.MSO.ADXAddinModule
		
	#Region " Add-in Express automatic code "
		
			
	Friend WithEvents AdxRibbonButton57 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton685 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton686 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton687 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton688 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton689 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton690 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton691 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton692 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton693 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton694 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton695 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonMenu34 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu35 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu36 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu37 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu38 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu40 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu39 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu41 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonMenu42 As AddinExpress.MSO.ADXRibbonMenu
			
	Friend WithEvents AdxRibbonButton696 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton697 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton698 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton699 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton700 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton701 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton702 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton703 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton704 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton705 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton706 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton707 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton708 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton709 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton710 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton711 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton712 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton713 As AddinExpress.MSO.ADXRibbonButton
			
	Friend WithEvents AdxRibbonButton714 As AddinExpress.MSO.ADXRibbonButton
		
	#End Region
End Class
