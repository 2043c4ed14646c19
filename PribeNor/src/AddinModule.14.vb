' Declares a run of ribbon button fields on the add-in module, which inherits its add-in behaviour
' from Add-in Express's ADXAddinModule. Each field is declared WithEvents, so any method with a
' Handles clause naming the field is bound to whichever button instance the field currently holds.
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new button to one detaches Handles-bound
    ''' handlers from the previous instance and attaches them to the new one. Assigning Nothing
    ''' detaches them, so that button's clicks then reach no handler.
    ''' </summary>
    Friend WithEvents AdxRibbonButton928 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton929 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton930 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton931 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton932 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton933 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton934 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton935 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton936 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton937 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton938 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton939 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton940 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton941 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton942 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton943 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton944 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' The numbers in these names are part of the identifiers only and carry no meaning of their
    ''' own in this code.
    ''' </summary>
    Friend WithEvents AdxRibbonButton945 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton946 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton947 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton948 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton949 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton950 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton951 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton952 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton953 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton954 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton955 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton956 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton957 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton958 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton959 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton960 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton961 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton962 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' This is the last of 36 consecutively numbered button fields, 928 through 963. Friend scope
    ''' lets any code in the same assembly read or replace them, and replacing one also moves its
    ''' WithEvents handlers.
    ''' </summary>
    Friend WithEvents AdxRibbonButton963 As AddinExpress.MSO.ADXRibbonButton
End Class
