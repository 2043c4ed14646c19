Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Friend WithEvents AdxRibbonButton180 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton181 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton182 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton183 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton184 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton185 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton186 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton187 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton188 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton189 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton190 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton191 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton192 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton193 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton194 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton195 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton196 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton197 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton198 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton199 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton200 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton201 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton202 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton203 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton204 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton205 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton206 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton207 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton208 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton209 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton210 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton211 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton212 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton213 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonMenu16 As AddinExpress.MSO.ADXRibbonMenu
    Friend WithEvents AdxRibbonButton214 As AddinExpress.MSO.ADXRibbonButton
End Class
