Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule
    
    Friend WithEvents AdxRibbonMenu146 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonMenu147 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1592 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1593 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1594 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1595 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1596 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1597 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1598 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1599 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1600 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1601 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1602 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1603 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1604 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu148 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonMenu141 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonMenu142 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonMenu149 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonMenu150 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1623 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1624 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1625 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1626 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1627 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1628 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1629 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1630 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1631 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1632 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1633 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu151 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1634 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1635 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1636 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1637 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1638 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1639 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1640 As AddinExpress.MSO.ADXRibbonButton
End Class
