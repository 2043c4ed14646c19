' Declares Add-in Express ribbon button and menu fields on the add-in module class, each visible
' across the assembly. Because every field is declared WithEvents, any handler in the class that
' names one of these fields in a Handles clause is attached to the control's events when the field
' is assigned. It is detached again when the field is reassigned. The fields start as Nothing, so
' reading a control's properties before it is assigned raises a NullReferenceException.
Imports Microsoft.VisualBasic
Imports System.Reflection.Emit
Imports System.Windows.Forms
Imports System.IO.StringReader
Imports System.Drawing
Imports AddinExpress.MSO
Imports AddinExpress.XL


Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region "Windows Form Designer generated code"       
    ''' <summary>
    ''' Friend scope lets other types in the same assembly read or replace these controls. Replacing
    ''' one through its WithEvents property moves its Handles-based handlers to the new instance.
    ''' </summary>
    Friend WithEvents AdxRibbonButton345 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton346 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' A ribbon menu holds its own collection of child controls. Declaring a button beside a menu
    ''' here does not place the button inside that menu; nesting comes only from the menu's item
    ''' collection.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu20 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton351 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton359 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton361 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton353 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton354 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton388 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton389 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton391 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton392 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton393 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton397 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton403 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton404 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton405 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton406 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton418 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton420 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton422 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton423 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton425 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton426 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton429 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton435 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton437 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton440 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton441 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu21 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents ha As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu69 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1208 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1209 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu66 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu7 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu8 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton51 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Declaration order has no effect on where the controls appear in the ribbon. Placement
    ''' follows the parent collections each control is added to.
    ''' </summary>
    Friend WithEvents AdxRibbonButton56 As AddinExpress.MSO.ADXRibbonButton
#End Region

End Class
