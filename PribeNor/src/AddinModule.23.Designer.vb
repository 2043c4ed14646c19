Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule
    
    Friend WithEvents AdxRibbonButton1718 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1719 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1720 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1721 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1722 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu168 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1726 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1727 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1728 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1729 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu169 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1730 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1731 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1732 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1733 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu170 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1734 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1735 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1736 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1737 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu171 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1738 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1739 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1740 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1741 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1742 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu172 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1743 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1744 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1745 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1746 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1747 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1748 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu173 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1749 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1750 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1751 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1752 As AddinExpress.MSO.ADXRibbonButton
End Class
