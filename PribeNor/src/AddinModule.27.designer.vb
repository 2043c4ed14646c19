Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonButton539 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu29 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu30 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu33 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton124 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton125 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton126 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton463 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton464 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton465 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton466 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton540 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton541 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu47 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton542 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton543 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton544 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton545 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton546 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton547 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton548 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton549 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton550 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton551 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton552 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton553 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton554 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton555 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton556 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton557 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton558 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton559 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton560 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton561 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton562 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton563 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton564 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton565 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton566 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton567 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton568 As AddinExpress.MSO.ADXRibbonButton

End Class
