' Declares, as one Partial piece of the add-in module class built on the Add-in Express
' ADXAddinModule base, a run of ribbon button fields and one ribbon menu field. The compiler
' merges these declarations with any other Partial declarations of AddinModule, so code in any
' part of the class can reach them.
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Friend makes each field visible across the assembly. WithEvents lets a method of this class
    ''' with a Handles clause naming the field receive that control's events, and assigning a new
    ''' object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents AdxRibbonButton569 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton570 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton571 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton572 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton573 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton574 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton575 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Unlike its neighbours, this field holds a menu control, so a Handles clause on it must name
    ''' an ADXRibbonMenu event rather than a button event.
    ''' </summary>
    Friend WithEvents AdxRibbonMenu31 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton576 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton577 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton578 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton579 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton580 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton581 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton582 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton583 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton584 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton585 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton586 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton587 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton588 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton589 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton590 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton591 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton592 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton593 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton594 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton595 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton596 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton597 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton598 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton599 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton600 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton601 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton602 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Like every field here, it has no initializer. It stays Nothing until code assigns it, and
    ''' its handlers fire only after that assignment.
    ''' </summary>
    Friend WithEvents AdxRibbonButton603 As AddinExpress.MSO.ADXRibbonButton

End Class
