' Declares Add-in Express ribbon controls for an Office add-in module: a run of ribbon buttons
' followed by three ribbon menus, each held in a WithEvents field. Because the fields are
' WithEvents, methods of the class can bind to a control's events with a Handles clause, and
' assigning a new object to a field moves those bindings to it. Friend access lets any code in the
' same assembly reach each control directly. Each field holds only a control reference and stays
' Nothing until it is assigned.
Imports System.Runtime.InteropServices
Imports AddinExpress.MSO

Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Add-in Express automatic code "

    '  !!! Do not modify the following code, this region is always automatically updated by Add-in Express !!!
    Friend WithEvents AdxRibbonButton72 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' The button fields are numbered in an unbroken run up to 105, and each name must stay as
    ''' written, because renaming a field breaks every Handles clause or reference that uses the old
    ''' name.
    ''' </summary>
    Friend WithEvents AdxRibbonButton73 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton74 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton75 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton76 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton77 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton78 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton79 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton80 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton81 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton82 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton83 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton84 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton85 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton86 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton87 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton88 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton89 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton90 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton91 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton92 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton93 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton94 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton95 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton96 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton97 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton98 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton99 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton100 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton101 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton102 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton103 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton104 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton105 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' The last three fields are typed as ADXRibbonMenu rather than ADXRibbonButton, so any Handles
    ''' clause written against them must name an event that the menu type declares.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu13 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu14 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu15 As AddinExpress.MSO.ADXRibbonMenu
#End Region
End Class
