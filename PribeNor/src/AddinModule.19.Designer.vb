Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule
    
    Friend WithEvents AdxRibbonButton1307 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1308 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1309 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1310 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1311 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1312 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1313 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1314 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1317 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu97 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1064 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1065 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu128 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1358 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1359 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1360 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1361 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1362 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1363 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1364 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1365 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1366 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1367 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1368 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1369 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu144 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1582 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu145 As AddinExpress.MSO.ADXRibbonMenu
    
    Friend WithEvents AdxRibbonButton1583 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1584 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1585 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1586 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1587 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1588 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1589 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1590 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonButton1591 As AddinExpress.MSO.ADXRibbonButton
    
    Friend WithEvents AdxRibbonMenu140 As AddinExpress.MSO.ADXRibbonMenu
End Class
