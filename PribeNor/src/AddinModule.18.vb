' Declares part of the Add-in Express add-in module's fields: ribbon buttons, drop-down menus and
' menu separators for an Office ribbon. Each is declared Friend WithEvents, so methods of this
' class can attach to their events with Handles clauses. The fields start as Nothing until
' something assigns them.
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Component Designer generated code "
    ''' <summary>
    ''' With WithEvents, assigning a new control to a field moves any Handles subscriptions from the
    ''' old instance to the new one. Setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1155 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1156 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' A ribbon menu is a drop-down that holds other ribbon controls. The order of these field
    ''' declarations decides neither which items a menu holds nor the order they appear on screen.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu99 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1112 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1158 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1159 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1160 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1161 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1162 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1163 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' A menu separator is a visual divider between items inside a ribbon menu, not a clickable
    ''' command.
    ''' </summary>
    Friend WithEvents AdxRibbonMenuSeparator20 As AddinExpress.MSO.ADXRibbonMenuSeparator
    Friend WithEvents AdxRibbonButton1164 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenuSeparator21 As AddinExpress.MSO.ADXRibbonMenuSeparator
    Friend WithEvents AdxRibbonMenu100 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1165 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu101 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1167 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1168 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1169 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1170 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1171 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1172 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Because these fields are Friend, other code in the same assembly can read them or change
    ''' properties such as Enabled or Visible directly.
    ''' </summary>
    Friend WithEvents AdxRibbonButton58 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu9 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu12 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu10 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu11 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton49 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton59 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton60 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton61 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton62 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton63 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton64 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton65 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton66 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton67 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton69 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton70 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton71 As AddinExpress.MSO.ADXRibbonButton
#End Region
End Class
