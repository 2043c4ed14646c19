Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonButton604 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton605 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton606 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton607 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton608 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu32 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu72 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton609 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton610 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton611 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton612 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton613 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton614 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton615 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton616 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu85 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton617 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton618 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton619 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton620 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton621 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton622 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton623 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton624 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton625 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton626 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu91 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton627 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton628 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton629 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton630 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton631 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton632 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton633 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton634 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton635 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton636 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu94 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu95 As AddinExpress.MSO.ADXRibbonMenu
End Class
