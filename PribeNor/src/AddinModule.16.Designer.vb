Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonButton287 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton288 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton289 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton290 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton291 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton292 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton293 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton294 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton295 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton296 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton297 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton298 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton299 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton300 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton301 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton302 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton303 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton304 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton305 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton306 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton307 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton308 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton309 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton310 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton311 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton312 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton313 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton314 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton315 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton316 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton317 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton318 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton319 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton320 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton321 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton322 As AddinExpress.MSO.ADXRibbonButton

End Class
