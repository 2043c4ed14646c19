Imports Microsoft.Office.Interop
Imports AddinExpress.MSO
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonButton323 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton324 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton325 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton326 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton327 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton328 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton329 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton330 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton331 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton332 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton333 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton334 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton335 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton336 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton337 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton338 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton339 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton822 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton983 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton996 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton998 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1185 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1186 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1187 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1188 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1189 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1190 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1191 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1192 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1193 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1194 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1195 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1196 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1197 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1198 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton1199 As ADXRibbonButton
End Class
