' Declares, within the AddinModule class derived from ADXAddinModule, a set of Add-in Express
' ribbon button fields and one ribbon menu field. These declarations only hold references: nothing
' in this code creates, configures or arranges the controls.
Imports System.Runtime.InteropServices
Imports AddinExpress.MSO
Partial Public Class AddinModule
    Inherits ADXAddinModule

    #Region "Add-in Express Automatic Code"

    #Region "Embedded Controls"

    ''' <summary>
    ''' Each field is declared WithEvents, so a class method whose Handles clause names a field and
    ''' one of its events is wired to whichever object the field holds; assigning a new object moves
    ''' that wiring, and setting the field to Nothing detaches it.
    ''' </summary>
    Friend WithEvents AdxRibbonButton516 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton517 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton518 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton519 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton520 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton521 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton522 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton523 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton524 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton525 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton526 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton527 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton528 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton529 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton530 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton531 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton532 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton533 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton534 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' The only ADXRibbonMenu field here, a container type able to hold other ribbon controls;
    ''' nothing in this code places controls in it.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu28 As AddinExpress.MSO.ADXRibbonMenu
    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or replace these references, and each
    ''' field is Nothing until assigned, so using its members before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents AdxRibbonButton144 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton146 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton149 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton150 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton342 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton344 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton347 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton348 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton349 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton350 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton366 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton461 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton535 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton536 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton537 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton538 As AddinExpress.MSO.ADXRibbonButton
#End Region

#End Region

End Class
