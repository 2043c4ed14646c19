' Holds thirty-six Add-in Express ribbon button fields, numbered 892 through 927, on the add-in
' module class. Each is declared WithEvents, so any procedure in the class whose Handles clause
' names one of these fields is wired to that button's events. Nothing here creates a button: each
' field stays Nothing until it is assigned, and handlers bound through Handles fire only once the
' field refers to a live button.
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace these buttons, not only this
    ''' class, and replacing one moves its Handles-bound handlers to the new object.
    ''' </summary>
    Friend WithEvents AdxRibbonButton892 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton893 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton894 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton895 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton896 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton897 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton898 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton899 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton900 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton901 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton902 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton903 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton904 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton905 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton906 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton907 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton908 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' Assigning a different button to a WithEvents field first detaches the handlers from the
    ''' previous button, so the old one stops raising events into this class.
    ''' </summary>
    Friend WithEvents AdxRibbonButton909 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton910 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton911 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton912 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton913 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton914 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton915 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton916 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton917 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton918 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton919 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton920 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton921 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton922 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton923 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton924 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton925 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton926 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' The numbering runs without gaps from the first field to this one, which is why the count
    ''' comes to thirty-six.
    ''' </summary>
    Friend WithEvents AdxRibbonButton927 As AddinExpress.MSO.ADXRibbonButton
End Class
