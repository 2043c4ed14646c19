' Declares thirty-six ribbon button fields, numbered 251 through 286, on the add-in module class.
' Each field is WithEvents, so any method in the class that names a field in a Handles clause
' receives that button's events. The fields are shared state that code anywhere in the class can
' read or assign. Each holds Nothing until a button is assigned to it.
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new button here detaches Handles-clause
    ''' handlers from the old object and attaches them to the new one. Replacing a button therefore
    ''' keeps its handlers without explicit AddHandler or RemoveHandler calls.
    ''' </summary>
    Friend WithEvents AdxRibbonButton251 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton252 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton253 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton254 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton255 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton256 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton257 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton258 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton259 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton260 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton261 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton262 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton263 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton264 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton265 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton266 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton267 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton268 As AddinExpress.MSO.ADXRibbonButton

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this button, not only the
    ''' module itself.
    ''' </summary>
    Friend WithEvents AdxRibbonButton269 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton270 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton271 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton272 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton273 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton274 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton275 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton276 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton277 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton278 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton279 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton280 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton281 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton282 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton283 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton284 As AddinExpress.MSO.ADXRibbonButton

    Friend WithEvents AdxRibbonButton285 As AddinExpress.MSO.ADXRibbonButton

    ''' <summary>
    ''' This is the last field in the 251 to 286 run. Like the others, it starts as Nothing, so
    ''' reading its members before a button is assigned throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents AdxRibbonButton286 As AddinExpress.MSO.ADXRibbonButton

End Class
