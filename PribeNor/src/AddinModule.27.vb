Imports AddinExpress.MSO
Imports System.Runtime.InteropServices
Imports excel = Microsoft.Office.Interop.Excel

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " ADD-IN EXPRESS FRAMEWORK CODE - DO NOT EDIT THIS CODE HERE! "

    Friend WithEvents AdxRibbonButton481 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton482 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu26 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton483 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton484 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton485 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton486 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton487 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton488 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton489 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton490 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu27 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton491 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton492 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton493 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton494 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton495 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton496 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton497 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton498 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton499 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton500 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton501 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton502 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton503 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton504 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton505 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton506 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton507 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton508 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton509 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton510 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton511 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton512 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton513 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton514 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton515 As AddinExpress.MSO.ADXRibbonButton
#End Region

End Class
