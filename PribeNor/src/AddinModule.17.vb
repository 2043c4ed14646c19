' Declares thirty-five Add-in Express ribbon button fields on the add-in module, as one part of a
' partial class whose parts compile into a single type and share these members. The file only
' declares the fields: it creates, configures and assigns nothing, so each field stays Nothing
' until an instance is assigned to it.
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits ADXAddinModule

    ''' <summary>
    ''' WithEvents ties any method whose Handles clause names this field to whatever button the
    ''' field currently holds. Assigning a new button detaches those handlers from the old one and
    ''' attaches them to the new one, and assigning Nothing leaves no handler attached. Friend
    ''' access exposes each field throughout the assembly.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1120 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1121 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1122 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1123 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1124 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1125 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1126 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1127 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1128 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1129 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1130 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1131 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1132 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1133 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1134 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1135 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1136 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1137 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1138 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1139 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1140 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1141 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1142 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1143 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1144 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1145 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1146 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1147 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1148 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1149 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1150 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1151 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1152 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1153 As AddinExpress.MSO.ADXRibbonButton
    ''' <summary>
    ''' All parts of a partial class compile together, so renaming or removing any of these fields
    ''' breaks every Handles clause or reference to it, in whichever part of the class that
    ''' reference sits.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1154 As AddinExpress.MSO.ADXRibbonButton
End Class
