Partial Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonMenu160 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1691 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1692 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1693 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1694 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1695 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1696 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1697 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1698 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1700 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1699 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1701 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1702 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1703 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1704 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu161 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonCheckBox14 As AddinExpress.MSO.ADXRibbonCheckBox
    Friend WithEvents AdxRibbonCheckBox15 As AddinExpress.MSO.ADXRibbonCheckBox
    Friend WithEvents AdxRibbonCheckBox16 As AddinExpress.MSO.ADXRibbonCheckBox
    Friend WithEvents AdxRibbonCheckBox17 As AddinExpress.MSO.ADXRibbonCheckBox
    Friend WithEvents AdxRibbonCheckBox18 As AddinExpress.MSO.ADXRibbonCheckBox
    Friend WithEvents AdxRibbonMenu162 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu163 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1705 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu164 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1707 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1708 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1709 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1710 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu165 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1711 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1712 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1713 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1714 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1715 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1716 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1717 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu166 As AddinExpress.MSO.ADXRibbonMenu
End Class
