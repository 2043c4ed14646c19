' Declares a block of ribbon button fields on the add-in module, each held WithEvents so that
' button events can be routed to handler methods of the class. None of the fields gets a value
' here, so each is Nothing until a button is assigned to it.
Imports System.Windows.Forms
Imports AddinExpress.MSO
Partial Public Class AddinModule
    Inherits ADXAddinModule

    ''' <summary>
    ''' WithEvents attaches any method with a Handles clause on this field to whichever button the
    ''' field currently holds. Assigning a new button detaches the old one and attaches the new one,
    ''' and while the field is Nothing no handler runs. Friend limits visibility to this assembly.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1272 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1273 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1274 As AddinExpress.MSO.ADXRibbonButton

    ''' <summary>
    ''' Field declaration order has no effect, so the numbered names need not run in sequence, as
    ''' with 1276 before 1275 here.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1276 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1275 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1277 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1278 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1279 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1280 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1281 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1282 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1283 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1284 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1285 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1286 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1287 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1288 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1289 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1290 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1291 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1292 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1293 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1294 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1295 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1296 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1297 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1298 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1299 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1300 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1301 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1302 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1303 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1304 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton1305 As AddinExpress.MSO.ADXRibbonButton

    ''' <summary>
    ''' The last field follows the same rules as the others, so a new button can be added as one
    ''' more field like this.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1306 As AddinExpress.MSO.ADXRibbonButton
End Class
