' Declares ribbon controls from the Add-in Express library (buttons, drop-down menus and menu
' separators) as one part of the partial add-in module class. Each is a Friend WithEvents field,
' so a method in the class with a matching Handles clause is bound to that control's events.
' Assigning a new object to a field moves those bindings to the new object. No control is created
' here, and each field holds Nothing until some part of the class assigns it.
Imports AddinExpress.MSO
Partial Public Class AddinModule
    Inherits ADXAddinModule
    ''' <summary>
    ''' Handles clauses refer to these fields by name. Renaming a field means renaming it in every
    ''' Handles clause and other reference across the class's parts.
    ''' </summary>
    Friend WithEvents AdxRibbonButton376 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton377 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton378 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton379 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton380 As ADXRibbonButton
    Friend WithEvents AdxRibbonMenu73 As ADXRibbonMenu
    Friend WithEvents AdxRibbonButton390 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton383 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton384 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton385 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton386 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton387 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton394 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton395 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton396 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton398 As ADXRibbonButton
    ''' <summary>
    ''' Separators are declared in the same Friend WithEvents form as the buttons and menus, so any
    ''' code in the assembly can reach them directly.
    ''' </summary>
    Friend WithEvents AdxRibbonMenuSeparator1 As ADXRibbonMenuSeparator
    Friend WithEvents AdxRibbonMenuSeparator2 As ADXRibbonMenuSeparator
    Friend WithEvents AdxRibbonMenuSeparator3 As ADXRibbonMenuSeparator
    Friend WithEvents AdxRibbonMenuSeparator4 As ADXRibbonMenuSeparator
    Friend WithEvents AdxRibbonMenu74 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu75 As ADXRibbonMenu
    Friend WithEvents AdxRibbonButton352 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton356 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton357 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton399 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton400 As ADXRibbonButton
    Friend WithEvents AdxRibbonMenu76 As ADXRibbonMenu
    Friend WithEvents AdxRibbonButton401 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton407 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton408 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton409 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton410 As ADXRibbonButton
    Friend WithEvents AdxRibbonMenu77 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu78 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu79 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu80 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu81 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu82 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu83 As ADXRibbonMenu
    Friend WithEvents AdxRibbonMenu84 As ADXRibbonMenu
    Friend WithEvents AdxRibbonButton355 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton402 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton411 As ADXRibbonButton
End Class
