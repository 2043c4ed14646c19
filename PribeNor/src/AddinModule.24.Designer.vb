Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonButton1795 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1796 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1797 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1798 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1799 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1800 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1801 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1802 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1803 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1804 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1805 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1806 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1807 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1808 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1809 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1810 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1811 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1812 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1813 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu182 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1816 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1819 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1817 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1821 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton382 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton460 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton467 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton468 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton469 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton470 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton471 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton984 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1822 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1823 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1824 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1825 As AddinExpress.MSO.ADXRibbonButton
End Class
