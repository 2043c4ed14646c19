Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule
    
    Friend WithEvents AdxRibbonButton1861 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1862 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1863 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1864 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1865 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1866 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1867 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1868 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1869 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1870 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1871 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1872 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1873 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1874 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1875 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1876 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1877 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu183 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonMenu22 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton53 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton368 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton370 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton371 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton372 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton375 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton381 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton472 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu23 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton473 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton474 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu24 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton475 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu25 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton476 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton477 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton478 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton479 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton480 As AddinExpress.MSO.ADXRibbonButton
End Class
