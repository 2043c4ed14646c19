Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonButton1010 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1011 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1012 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1013 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1014 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1015 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1016 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1017 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1018 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1019 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1020 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1021 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1022 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1023 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1024 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1025 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1026 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1027 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1028 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1029 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1030 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1031 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1032 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1033 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1034 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1035 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1036 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1037 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1038 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1039 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1040 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1041 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1042 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1043 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu93 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton362 As AddinExpress.MSO.ADXRibbonButton
End Class
