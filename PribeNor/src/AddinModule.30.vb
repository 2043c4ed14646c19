' Declares fields on the partial AddinModule class, which derives from the Add-in Express
' ADXAddinModule base. There is one ribbon menu field and thirty-five ribbon button fields, and
' every one is Friend and WithEvents. Nothing is created or wired here, so each field stays
' Nothing until some code assigns it.
Imports AddinExpress.MSO
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Partial Public Class AddinModule
    Inherits ADXAddinModule

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new object to it moves every Handles-clause
    ''' handler in this class from the old object to the new one.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu102 As AddinExpress.MSO.ADXRibbonMenu
    ''' <summary>
    ''' The button fields run in an unbroken series from 637 through 671. Reading or setting a
    ''' member of one before it is assigned throws NullReferenceException.
    ''' </summary>
    Friend WithEvents AdxRibbonButton637 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton638 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton639 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton640 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton641 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton642 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton643 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton644 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton645 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton646 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton647 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton648 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton649 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton650 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton651 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton652 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton653 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Each button field is independent: assigning or clearing one does not change the event wiring
    ''' of the others.
    ''' </summary>
    Friend WithEvents AdxRibbonButton654 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton655 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton656 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton657 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton658 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton659 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton660 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton661 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton662 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton663 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton664 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton665 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton666 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton667 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton668 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton669 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton670 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls, not only this class.
    ''' </summary>
    Friend WithEvents AdxRibbonButton671 As AddinExpress.MSO.ADXRibbonButton

End Class
