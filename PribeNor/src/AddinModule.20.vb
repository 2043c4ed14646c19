' Declares, on the AddinModule class that derives from ADXAddinModule, a set of Ribbon button
' fields and two Ribbon menu fields. Every field is declared WithEvents, so methods of the class
' can bind to their events through Handles clauses. Because the class is Partial, these members
' join any other Partial declarations of AddinModule as one class.
Imports AddinExpress.MSO
Imports Microsoft.Win32
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
  Inherits AddinExpress.MSO.ADXAddinModule

  ''' <summary>
  ''' Friend access lets any code in the same assembly read or replace these fields. With
  ''' WithEvents, assigning a new object rebinds the Handles-clause handlers to it, and assigning
  ''' Nothing detaches them.
  ''' </summary>
  Friend WithEvents AdxRibbonButton106 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton107 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton108 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton109 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton110 As AddinExpress.MSO.ADXRibbonButton
  ''' <summary>
  ''' The declaration order does not follow the numeric suffixes, since 120 and 121 come before 111,
  ''' so find a control by its exact name rather than by its position.
  ''' </summary>
  Friend WithEvents AdxRibbonButton120 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton121 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton111 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton122 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton112 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton113 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton114 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton115 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton116 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton117 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton118 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton119 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton123 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton127 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton128 As AddinExpress.MSO.ADXRibbonButton
  ''' <summary>
  ''' Unlike the button fields around it, this field holds an ADXRibbonMenu.
  ''' </summary>
  Friend WithEvents AdxRibbonMenu121 As AddinExpress.MSO.ADXRibbonMenu
  Friend WithEvents AdxRibbonButton134 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton135 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton136 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton137 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton138 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton139 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton140 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton141 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton142 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton143 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton145 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton147 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton148 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton151 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton152 As AddinExpress.MSO.ADXRibbonButton
  ''' <summary>
  ''' The last field is the second ADXRibbonMenu, again declared WithEvents with Friend access.
  ''' </summary>
  Friend WithEvents AdxRibbonMenu122 As AddinExpress.MSO.ADXRibbonMenu
End Class
