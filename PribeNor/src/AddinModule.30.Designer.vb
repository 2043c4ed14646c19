Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing
Imports AddinExpress.MSO
Imports Microsoft.Office.Core

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Component Designer generated code "

    Friend WithEvents AdxRibbonButton861 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton862 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton863 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton864 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton865 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton866 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton867 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton868 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton869 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton870 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton871 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton872 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton873 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton874 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton875 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton876 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton877 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton878 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton879 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton982 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton985 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton991 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton992 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton993 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton995 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1061 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1062 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1063 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1066 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1067 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1068 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1069 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1070 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1071 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1072 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1073 As AddinExpress.MSO.ADXRibbonButton
#End Region

End Class
