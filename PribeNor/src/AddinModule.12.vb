' Declares thirty-six ribbon button fields, numbered 751 through 786, as part of the AddinModule
' partial class, which derives from the ADXAddinModule base so that these controls belong to the
' add-in module.
Imports Microsoft.Office.Core
Imports ExcelAddinToCompare
Imports AddinExpress.MSO
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop
Imports System.Windows.Forms
Imports AddinExpress.MSO.Constants

Partial Public Class AddinModule
    Inherits Global.AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Friend scope makes each button reachable from any code in the same assembly, and WithEvents
    ''' lets a method subscribe to its events through a Handles clause; assigning a new object to
    ''' the field moves those handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents AdxRibbonButton751 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton752 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton753 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton754 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton755 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton756 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton757 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton758 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton759 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton760 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton761 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton762 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton763 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton764 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton765 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton766 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton767 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton768 As ADXRibbonButton
    ''' <summary>
    ''' Every field here starts as Nothing, so reading a button's members before an instance is
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents AdxRibbonButton769 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton770 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton771 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton772 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton773 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton774 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton775 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton776 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton777 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton778 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton779 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton780 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton781 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton782 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton783 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton784 As ADXRibbonButton
    Friend WithEvents AdxRibbonButton785 As ADXRibbonButton
    ''' <summary>
    ''' Since AddinModule is partial, these names must stay unique across all of its parts, not only
    ''' within this declaration.
    ''' </summary>
    Friend WithEvents AdxRibbonButton786 As ADXRibbonButton

End Class
