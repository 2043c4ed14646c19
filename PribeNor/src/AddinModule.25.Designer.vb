Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits ADXAddinModule

#Region "Friend controls declaration"
    Friend WithEvents AdxRibbonButton1826 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1827 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1828 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1829 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1830 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1831 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1832 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1833 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1834 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1835 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1836 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1837 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1838 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1839 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1840 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1841 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1842 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1843 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1844 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1845 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1846 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1847 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1848 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1849 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1850 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1851 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1852 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1853 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1854 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1855 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1856 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1857 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1858 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1859 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1860 As ADXRibbonButton
#End Region

End Class
