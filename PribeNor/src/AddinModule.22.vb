Imports System.ComponentModel
Imports System.Drawing
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits ADXAddinModule

#Region "Component Designer generated code"   'Do not modify this region!
    ''' <summary>
    ''' WithEvents is what lets a method bind to these buttons with a Handles clause. Removing it,
    ''' or renaming a field, stops any such handler from compiling. Reassigning a field moves its
    ''' Handles-bound handlers to the new instance, so clicks on a button the field no longer holds
    ''' reach none of them.
    ''' </summary>
    Friend WithEvents AdxRibbonButton215 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Each of these fields holds Nothing until an ADXRibbonButton is assigned to it, so code that
    ''' reads a button's properties before then throws a NullReferenceException, and a Handles
    ''' clause on it has no button to listen to until that assignment.
    ''' </summary>
    Friend WithEvents AdxRibbonButton216 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton217 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton218 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton219 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton220 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton221 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton222 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton223 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton224 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or replace these fields, not only
    ''' members of AddinModule, so a change to one of them can come from outside this class.
    ''' </summary>
    Friend WithEvents AdxRibbonButton225 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton226 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton227 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton228 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton229 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton230 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton231 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton232 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton233 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Because AddinModule is declared Partial, these fields merge with every other part of the
    ''' class into one type, so each name here must stay unique across all parts or the class fails
    ''' to compile.
    ''' </summary>
    Friend WithEvents AdxRibbonButton234 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton235 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton236 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton237 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton238 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton239 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton240 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton241 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton242 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' All thirty-six fields share one type and differ only by their numeric suffix, so code that
    ''' loops over them must name each field itself.
    ''' </summary>
    Friend WithEvents AdxRibbonButton243 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton244 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton245 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton246 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton247 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton248 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton249 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' The last field closes the run that starts at AdxRibbonButton215; a button added after it
    ''' needs its own WithEvents field before a Handles clause can bind to it.
    ''' </summary>
    Friend WithEvents AdxRibbonButton250 As AddinExpress.MSO.ADXRibbonButton
#End Region

End Class
