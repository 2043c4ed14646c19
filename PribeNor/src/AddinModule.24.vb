' Declares 35 ribbon buttons and one ribbon menu as fields of the add-in module, the class that
' hosts ribbon controls in the Add-in Express framework. Each field is declared WithEvents, so a
' method of this class that names the field in a Handles clause is attached to that control's
' events. Every field holds Nothing until a control object is assigned to it.
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Add-in Express automatic code  -  do not modify "

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls. Under WithEvents,
    ''' assigning a new object to the field detaches Handles-bound methods from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1237 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1238 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1239 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1240 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1241 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1242 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1243 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1244 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1245 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1246 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1247 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1248 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1249 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1250 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1251 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1252 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1253 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1254 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1255 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1256 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1257 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1258 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1259 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Typed as ADXRibbonMenu rather than ADXRibbonButton, so it exposes menu members. Using it
    ''' before an object is assigned throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu18 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton1260 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1261 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1262 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1263 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1264 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1265 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1266 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1267 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1268 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1269 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1270 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' A control field added after this one needs the WithEvents modifier if a method must handle
    ''' its events through a Handles clause.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1271 As AddinExpress.MSO.ADXRibbonButton

#End Region

End Class
