' Declares a set of ribbon button fields on the add-in module. Partial lets this declaration merge
' with the class's other parts. Each field is WithEvents, so methods in the class can bind to the
' button's events with a Handles clause. The fields hold Nothing until code assigns them.
Imports Microsoft.Office.Interop
Imports AddinExpress.MSO
Partial Public Class AddinModule
	Inherits ADXAddinModule
#Region "ADX GENERATED CODE. DO NOT MODIFY!"
#Region "ADX ADDIN MODULE COMPONENTS"
	''' <summary>
	''' Friend makes the field reachable from any code in the same assembly. Because of WithEvents,
	''' assigning a new button to the field moves Handles-bound handlers from the old button to the
	''' new one.
	''' </summary>
	Friend WithEvents AdxRibbonButton412 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton413 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton414 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton415 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton416 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton417 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton419 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton421 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton424 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton427 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton428 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton430 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton431 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton432 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton433 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton434 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton436 As ADXRibbonButton
	''' <summary>
	''' The numbering skips values such as 418 and 420, so no fields exist under those names.
	''' </summary>
	Friend WithEvents AdxRibbonButton438 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton439 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton442 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton443 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton444 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton445 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton446 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton447 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton448 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton449 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton450 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton451 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton452 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton453 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton454 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton455 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton456 As ADXRibbonButton
	Friend WithEvents AdxRibbonButton457 As ADXRibbonButton
	''' <summary>
	''' To add another button, declare a field of the same form so that a Handles clause can name
	''' it.
	''' </summary>
	Friend WithEvents AdxRibbonButton458 As ADXRibbonButton
#End Region
#End Region
End Class
