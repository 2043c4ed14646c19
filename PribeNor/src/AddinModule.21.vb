' Adds to the AddinModule partial class a set of Add-in Express ribbon menu and button fields for
' an Office add-in module that inherits ADXAddinModule. Each field is declared WithEvents, so any
' part of the class can attach handlers with Handles clauses, and Visual Basic hooks or unhooks
' those handlers whenever the field is assigned. Every field starts as Nothing and is only usable
' once something assigns it a control, so property access and event handling depend on that
' assignment happening first.
Imports Microsoft.Office.Core
Imports Excel = Microsoft.Office.Interop.Excel
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule
    ''' <summary>
    ''' The menu fields are Friend, so any code in the same assembly can read or replace them;
    ''' assigning a new control moves its Handles-bound handlers to that control and detaches them
    ''' from the old one.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu123 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu124 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu125 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu17 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu117 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu119 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu120 As AddinExpress.MSO.ADXRibbonMenu
    ''' <summary>
    ''' The button fields follow the same rule: a click handler runs only while its field refers to
    ''' the live control, and assigning Nothing silently detaches it.
    ''' </summary>
    Friend WithEvents AdxRibbonButton129 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton130 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton131 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton132 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton133 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton153 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton154 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton155 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton156 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton157 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton158 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton159 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton160 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton161 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton162 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton163 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton164 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton165 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton166 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton167 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton168 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton169 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton170 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton171 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton172 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton173 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton174 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton175 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton176 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton177 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton178 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton179 As AddinExpress.MSO.ADXRibbonButton

End Class
