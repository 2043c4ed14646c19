Option Explicit On
Option Infer Off

Partial Public Class AddinModule
	Inherits AddinExpress.MSO.ADXAddinModule

	Friend WithEvents AdxRibbonButton1200 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1201 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1202 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1203 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1204 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1205 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1206 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1207 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1210 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1211 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1212 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1213 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1214 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1215 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1216 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1217 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1218 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1219 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1220 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1221 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1222 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1223 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1224 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1225 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1226 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1227 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1228 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1229 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1230 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1231 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1232 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonMenu118 As AddinExpress.MSO.ADXRibbonMenu
	Friend WithEvents AdxRibbonButton1233 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1234 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1235 As AddinExpress.MSO.ADXRibbonButton
	Friend WithEvents AdxRibbonButton1236 As AddinExpress.MSO.ADXRibbonButton
End Class
