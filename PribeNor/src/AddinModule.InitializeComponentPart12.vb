Imports System
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'AdxRibbonMenu128
        '
        Me.AdxRibbonMenu128.Id = "adxRibbonMenu_4180cfcab27a4179b08cc1a484c8730d"
        Me.AdxRibbonMenu128.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu128.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu144
        '
        Me.AdxRibbonMenu144.Caption = "Percent Price Change"
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1582)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1369)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1368)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1367)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1366)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1365)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1364)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1363)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1362)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1361)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1360)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1359)
        Me.AdxRibbonMenu144.Controls.Add(Me.AdxRibbonButton1358)
        Me.AdxRibbonMenu144.Id = "adxRibbonMenu_44bb14882e8d401ba1e9eb0b512214a9"
        Me.AdxRibbonMenu144.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu144.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1582
        '
        Me.AdxRibbonButton1582.Caption = "Average Daily Percent Price Change 4 Weeks"
        Me.AdxRibbonButton1582.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1582.Id = "adxRibbonButton_be338a54ee774047a2ea7293e2620a29"
        Me.AdxRibbonButton1582.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1582.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1369
        '
        Me.AdxRibbonButton1369.Caption = "Percent Price Change YTD"
        Me.AdxRibbonButton1369.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1369.Id = "adxRibbonButton_37dbebfa7965453fae64637a9f73b106"
        Me.AdxRibbonButton1369.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1369.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1368
        '
        Me.AdxRibbonButton1368.Caption = "Percent Price Change MTD"
        Me.AdxRibbonButton1368.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1368.Id = "adxRibbonButton_a26f17aca36c47459b825c21c80ba4f4"
        Me.AdxRibbonButton1368.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1368.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1367
        '
        Me.AdxRibbonButton1367.Caption = "Percent Price Change 9 Months"
        Me.AdxRibbonButton1367.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1367.Id = "adxRibbonButton_b1f7ec6847bb4b7682bb5f5eafecf6ea"
        Me.AdxRibbonButton1367.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1367.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1366
        '
        Me.AdxRibbonButton1366.Caption = "Percent Price Change 6 Months"
        Me.AdxRibbonButton1366.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1366.Id = "adxRibbonButton_67cb241a48644e358837c4f021c75f4e"
        Me.AdxRibbonButton1366.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1366.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1365
        '
        Me.AdxRibbonButton1365.Caption = "Percent Price Change 52 Weeks"
        Me.AdxRibbonButton1365.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1365.Id = "adxRibbonButton_648c3084552c4b149c49081b407f1f35"
        Me.AdxRibbonButton1365.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1365.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1364
        '
        Me.AdxRibbonButton1364.Caption = "Percent Price Change 4 Weeks"
        Me.AdxRibbonButton1364.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1364.Id = "adxRibbonButton_53c6a1908ade4c6aad180eee4f3e8f5c"
        Me.AdxRibbonButton1364.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1364.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1363
        '
        Me.AdxRibbonButton1363.Caption = "Percent Price Change 3 Months"
        Me.AdxRibbonButton1363.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1363.Id = "adxRibbonButton_eada0429cdcf47879bab79e9c12c3ddf"
        Me.AdxRibbonButton1363.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1363.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1362
        '
        Me.AdxRibbonButton1362.Caption = "Percent Price Change 26 Weeks"
        Me.AdxRibbonButton1362.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1362.Id = "adxRibbonButton_a53a7e47dd37460b9fce8590eeee546c"
        Me.AdxRibbonButton1362.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1362.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1361
        '
        Me.AdxRibbonButton1361.Caption = "Percent Price Change 2 Weeks"
        Me.AdxRibbonButton1361.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1361.Id = "adxRibbonButton_fb015b4246d94294a87a69268fe03f65"
        Me.AdxRibbonButton1361.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1361.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1360
        '
        Me.AdxRibbonButton1360.Caption = "Percent Price Change 13 Weeks"
        Me.AdxRibbonButton1360.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1360.Id = "adxRibbonButton_fdf4ce96ad3b4bbd91478b0333bc4a9e"
        Me.AdxRibbonButton1360.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1360.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1359
        '
        Me.AdxRibbonButton1359.Caption = "Percent Price Change 10 Days"
        Me.AdxRibbonButton1359.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1359.Id = "adxRibbonButton_6724398175cd48318a198981da5eecbd"
        Me.AdxRibbonButton1359.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1359.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1358
        '
        Me.AdxRibbonButton1358.Caption = "Percent Price Change 1 Week"
        Me.AdxRibbonButton1358.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1358.Id = "adxRibbonButton_a77d8e6bfeff4fa88d2112347da3f67a"
        Me.AdxRibbonButton1358.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1358.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu145
        '
        Me.AdxRibbonMenu145.Caption = "Close Price Statistics"
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1583)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1584)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1585)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1586)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1587)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1588)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1589)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1590)
        Me.AdxRibbonMenu145.Controls.Add(Me.AdxRibbonButton1591)
        Me.AdxRibbonMenu145.Id = "adxRibbonMenu_6c7a01a1db3b4fce8cb88b2ddf7cee49"
        Me.AdxRibbonMenu145.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu145.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1583
        '
        Me.AdxRibbonButton1583.Caption = "Latest Close As Percent Of 10 Day Average"
        Me.AdxRibbonButton1583.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1583.Id = "adxRibbonButton_ca5c99b79f8a4aff9ec1c874549b8b55"
        Me.AdxRibbonButton1583.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1583.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1584
        '
        Me.AdxRibbonButton1584.Caption = "Latest Close As Percent Of 10 Week Average"
        Me.AdxRibbonButton1584.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1584.Id = "adxRibbonButton_995167c4657040b8a3c5c57ab61a98a6"
        Me.AdxRibbonButton1584.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1584.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1585
        '
        Me.AdxRibbonButton1585.Caption = "Latest Close As Percent Of 200 Day Average"
        Me.AdxRibbonButton1585.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1585.Id = "adxRibbonButton_886adddfb26b43aa9a08d3538b4d0910"
        Me.AdxRibbonButton1585.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1585.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1586
        '
        Me.AdxRibbonButton1586.Caption = "Latest Close As Percent Of 30 Week Average"
        Me.AdxRibbonButton1586.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1586.Id = "adxRibbonButton_3b1fdfe75de4446fb37a3a893457b0fa"
        Me.AdxRibbonButton1586.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1586.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1587
        '
        Me.AdxRibbonButton1587.Caption = "Latest Close As Percent Of 5 Day Average"
        Me.AdxRibbonButton1587.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1587.Id = "adxRibbonButton_b23b8abfb3bd407ebb21e766b1b759d4"
        Me.AdxRibbonButton1587.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1587.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1588
        '
        Me.AdxRibbonButton1588.Caption = "Latest Close As Percent Of 5 Year High"
        Me.AdxRibbonButton1588.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1588.Id = "adxRibbonButton_2b09769c1a564fdfa899461ad14e50e5"
        Me.AdxRibbonButton1588.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1588.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1589
        '
        Me.AdxRibbonButton1589.Caption = "Latest Close As Percent Of 5 Year Low"
        Me.AdxRibbonButton1589.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1589.Id = "adxRibbonButton_3890f38bc9954e6589e1486489220a6e"
        Me.AdxRibbonButton1589.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1589.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1590
        '
        Me.AdxRibbonButton1590.Caption = "Latest Close As Percent Of 52 Week High"
        Me.AdxRibbonButton1590.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1590.Id = "adxRibbonButton_c9964f467aaf41288c75cd627468c919"
        Me.AdxRibbonButton1590.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1590.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1591
        '
        Me.AdxRibbonButton1591.Caption = "Latest Close As Percent Of 52 Week Low"
        Me.AdxRibbonButton1591.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1591.Id = "adxRibbonButton_43d3123ce7244c0e95aa8f4798308fa0"
        Me.AdxRibbonButton1591.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1591.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu149
        '
        Me.AdxRibbonMenu149.Caption = "Low and High Statistics"
        Me.AdxRibbonMenu149.Controls.Add(Me.AdxRibbonMenu150)
        Me.AdxRibbonMenu149.Controls.Add(Me.AdxRibbonMenu151)
        Me.AdxRibbonMenu149.Id = "adxRibbonMenu_20ac9634db6945b7814c4b71c1e9c0f3"
        Me.AdxRibbonMenu149.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu149.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu150
        '
        Me.AdxRibbonMenu150.Caption = "Low Statistics"
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1623)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1624)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1625)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1626)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1627)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1628)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1629)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1630)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1631)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1632)
        Me.AdxRibbonMenu150.Controls.Add(Me.AdxRibbonButton1633)
        Me.AdxRibbonMenu150.Id = "adxRibbonMenu_a2f90503d45b471fb09462b478c52f20"
        Me.AdxRibbonMenu150.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu150.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1623
        '
        Me.AdxRibbonButton1623.Caption = "5 Year Low Price"
        Me.AdxRibbonButton1623.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1623.Id = "adxRibbonButton_505ef3fcabc64a36961729dd9e1e30a0"
        Me.AdxRibbonButton1623.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1623.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1624
        '
        Me.AdxRibbonButton1624.Caption = "Date Of 52Week Low"
        Me.AdxRibbonButton1624.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1624.Id = "adxRibbonButton_feaa9565e341474ea531af842897688d"
        Me.AdxRibbonButton1624.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1624.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1625
        '
        Me.AdxRibbonButton1625.Caption = "Low Price Last 13 Weeks"
        Me.AdxRibbonButton1625.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1625.Id = "adxRibbonButton_8fe2ea5eccad4adf9f7531e1377035d6"
        Me.AdxRibbonButton1625.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1625.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1626
        '
        Me.AdxRibbonButton1626.Caption = "Low Price Last 26 Weeks"
        Me.AdxRibbonButton1626.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1626.Id = "adxRibbonButton_3a369cd0168745eaa70e249f34a6c209"
        Me.AdxRibbonButton1626.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1626.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1627
        '
        Me.AdxRibbonButton1627.Caption = "Low Price Last 3 Months"
        Me.AdxRibbonButton1627.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1627.Id = "adxRibbonButton_ec2e3cd58afd4417a233d2e265ecb771"
        Me.AdxRibbonButton1627.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1627.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1628
        '
        Me.AdxRibbonButton1628.Caption = "Low Price Last 4 Weeks"
        Me.AdxRibbonButton1628.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1628.Id = "adxRibbonButton_e6cb5939d1ea4f87ae7be30f83bdb303"
        Me.AdxRibbonButton1628.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1628.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1629
        '
        Me.AdxRibbonButton1629.Caption = "Low Price Last 52 Weeks"
        Me.AdxRibbonButton1629.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1629.Id = "adxRibbonButton_0403184394a94d1eaadf9ddf6ceb050d"
        Me.AdxRibbonButton1629.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1629.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1630
        '
        Me.AdxRibbonButton1630.Caption = "Low Price Last 6 Months"
        Me.AdxRibbonButton1630.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1630.Id = "adxRibbonButton_05795712132646d2952ab0772f5841e6"
        Me.AdxRibbonButton1630.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1630.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1631
        '
        Me.AdxRibbonButton1631.Caption = "Low Price Last 9 Months"
        Me.AdxRibbonButton1631.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1631.Id = "adxRibbonButton_12b08a59f60541a18bdc6330ed6181d1"
        Me.AdxRibbonButton1631.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1631.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1632
        '
        Me.AdxRibbonButton1632.Caption = "Low Price MTD"
        Me.AdxRibbonButton1632.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1632.Id = "adxRibbonButton_f09b0ae881c84aa6bae88371ada5c052"
        Me.AdxRibbonButton1632.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1632.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1633
        '
        Me.AdxRibbonButton1633.Caption = "Low Price YTD"
        Me.AdxRibbonButton1633.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1633.Id = "adxRibbonButton_e2b65d69bd164b459813c315d8100b8a"
        Me.AdxRibbonButton1633.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1633.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu151
        '
        Me.AdxRibbonMenu151.Caption = "High Statistics"
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1634)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1635)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1636)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1637)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1638)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1639)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1640)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1641)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1642)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1643)
        Me.AdxRibbonMenu151.Controls.Add(Me.AdxRibbonButton1644)
        Me.AdxRibbonMenu151.Id = "adxRibbonMenu_a311bff7c42c4148b4663e36558b5ff9"
        Me.AdxRibbonMenu151.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu151.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1634
        '
        Me.AdxRibbonButton1634.Caption = "5 Year High Price"
        Me.AdxRibbonButton1634.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1634.Id = "adxRibbonButton_133485ba40d34de3a92a3027e13c40cc"
        Me.AdxRibbonButton1634.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1634.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1635
        '
        Me.AdxRibbonButton1635.Caption = "Date Of 52Week High"
        Me.AdxRibbonButton1635.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1635.Id = "adxRibbonButton_2e8935381b3246c7aa11113facb66b0c"
        Me.AdxRibbonButton1635.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1635.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1636
        '
        Me.AdxRibbonButton1636.Caption = "High Price Last 13 Weeks"
        Me.AdxRibbonButton1636.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1636.Id = "adxRibbonButton_34432d922e214e49bd1ccc15fdc76868"
        Me.AdxRibbonButton1636.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1636.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1637
        '
        Me.AdxRibbonButton1637.Caption = "High Price Last 26 Weeks"
        Me.AdxRibbonButton1637.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1637.Id = "adxRibbonButton_e0a2139bba144232b0b736170ad2d5e7"
        Me.AdxRibbonButton1637.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1637.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1638
        '
        Me.AdxRibbonButton1638.Caption = "High Price Last 3 Months"
        Me.AdxRibbonButton1638.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1638.Id = "adxRibbonButton_b34c8d88729b434b8c20087e11b94832"
        Me.AdxRibbonButton1638.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1638.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1639
        '
        Me.AdxRibbonButton1639.Caption = "High Price Last 4 Weeks"
        Me.AdxRibbonButton1639.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1639.Id = "adxRibbonButton_4922f842c4534da7a845f9cf859f91ef"
        Me.AdxRibbonButton1639.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1639.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1640
        '
        Me.AdxRibbonButton1640.Caption = "High Price Last 52 Weeks"
        Me.AdxRibbonButton1640.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1640.Id = "adxRibbonButton_aa0b881bc3bd471a9e8fd47b6f7ee20c"
        Me.AdxRibbonButton1640.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1640.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1641
        '
        Me.AdxRibbonButton1641.Caption = "High Price Last 6 Months"
        Me.AdxRibbonButton1641.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1641.Id = "adxRibbonButton_4832ec8ac8fb4790b239e331485559f9"
        Me.AdxRibbonButton1641.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1641.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1642
        '
        Me.AdxRibbonButton1642.Caption = "High Price Last 9 Months"
        Me.AdxRibbonButton1642.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1642.Id = "adxRibbonButton_781a0a3bb7ca49f39b85a6d386290e5a"
        Me.AdxRibbonButton1642.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1642.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1643
        '
        Me.AdxRibbonButton1643.Caption = "High Price MTD"
        Me.AdxRibbonButton1643.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1643.Id = "adxRibbonButton_1cc3d5fc53b042f48189878b8d0168b9"
        Me.AdxRibbonButton1643.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1643.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1644
        '
        Me.AdxRibbonButton1644.Caption = "High Price YTD"
        Me.AdxRibbonButton1644.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1644.Id = "adxRibbonButton_c4d41b1fa13a4318912767c2c589ad01"
        Me.AdxRibbonButton1644.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1644.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu146
        '
        Me.AdxRibbonMenu146.Caption = "Volume Statistics"
        Me.AdxRibbonMenu146.Controls.Add(Me.AdxRibbonMenu147)
        Me.AdxRibbonMenu146.Controls.Add(Me.AdxRibbonMenu148)
        Me.AdxRibbonMenu146.Id = "adxRibbonMenu_883ea75ceb8a459d9ca0fc36342e12e7"
        Me.AdxRibbonMenu146.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu146.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu147
        '
        Me.AdxRibbonMenu147.Caption = "Average Volume Statistics"
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1592)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1593)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1594)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1595)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1596)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1597)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1598)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1599)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1600)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1601)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1602)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1603)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1604)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1605)
        Me.AdxRibbonMenu147.Controls.Add(Me.AdxRibbonButton1606)
        Me.AdxRibbonMenu147.Id = "adxRibbonMenu_0013a21bd25b47cc89504fa15c9d19f3"
        Me.AdxRibbonMenu147.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu147.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1592
        '
        Me.AdxRibbonButton1592.Caption = "Average Daily Percent Volume Change 4 Weeks"
        Me.AdxRibbonButton1592.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1592.Id = "adxRibbonButton_06f280a3a6314319b684383a8357de71"
        Me.AdxRibbonButton1592.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1592.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1593
        '
        Me.AdxRibbonButton1593.Caption = "Average Daily Valume Last 9 Months"
        Me.AdxRibbonButton1593.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1593.Id = "adxRibbonButton_d48d9d07c26b4c7f9147544b3822c5a6"
        Me.AdxRibbonButton1593.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1593.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1594
        '
        Me.AdxRibbonButton1594.Caption = "Average Daily Volume Last 10 Days"
        Me.AdxRibbonButton1594.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1594.Id = "adxRibbonButton_116864236932490281b535180f7b5000"
        Me.AdxRibbonButton1594.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1594.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1595
        '
        Me.AdxRibbonButton1595.Caption = "Average Daily Volume Last 12 Months"
        Me.AdxRibbonButton1595.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1595.Id = "adxRibbonButton_5b2a71d5217d4bfbbad8e88e4af7a26f"
        Me.AdxRibbonButton1595.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1595.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1596
        '
        Me.AdxRibbonButton1596.Caption = "Average Daily Volume Last 13 Weeks"
        Me.AdxRibbonButton1596.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1596.Id = "adxRibbonButton_40fe9d521d7a4bda84671a0a41e878eb"
        Me.AdxRibbonButton1596.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1596.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1597
        '
        Me.AdxRibbonButton1597.Caption = "Average Daily Volume Last 2 Weeks"
        Me.AdxRibbonButton1597.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1597.Id = "adxRibbonButton_92b131b584dc48bf8e5b5eeb7284d478"
        Me.AdxRibbonButton1597.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1597.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1598
        '
        Me.AdxRibbonButton1598.Caption = "Average Daily Volume Last 20 Days"
        Me.AdxRibbonButton1598.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1598.Id = "adxRibbonButton_69c2ed580d464e18aa31857551589768"
        Me.AdxRibbonButton1598.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1598.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1599
        '
        Me.AdxRibbonButton1599.Caption = "Average Daily Volume Last 26 Weeks"
        Me.AdxRibbonButton1599.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1599.Id = "adxRibbonButton_25c2518fd0be43d09411757d45616b9b"
        Me.AdxRibbonButton1599.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1599.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1600
        '
        Me.AdxRibbonButton1600.Caption = "Average Daily Volume Last 3 Months"
        Me.AdxRibbonButton1600.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1600.Id = "adxRibbonButton_7663f5a908664a4eab46458135eab38a"
        Me.AdxRibbonButton1600.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1600.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1601
        '
        Me.AdxRibbonButton1601.Caption = "Average Daily Volume Last 4 Week"
        Me.AdxRibbonButton1601.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1601.Id = "adxRibbonButton_042409d4e2034fda81485a1f1e96c08c"
        Me.AdxRibbonButton1601.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1601.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1602
        '
        Me.AdxRibbonButton1602.Caption = "Average Daily Volume Last 52 Weeks"
        Me.AdxRibbonButton1602.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1602.Id = "adxRibbonButton_688443eed04d4fbd9be6cb2d23533686"
        Me.AdxRibbonButton1602.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1602.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1603
        '
        Me.AdxRibbonButton1603.Caption = "Average Daily Volume Last 6 Months"
        Me.AdxRibbonButton1603.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1603.Id = "adxRibbonButton_c338de56155b4d3788c96903bd87cdc4"
        Me.AdxRibbonButton1603.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1603.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1604
        '
        Me.AdxRibbonButton1604.Caption = "Average Daily Volume Last Month"
        Me.AdxRibbonButton1604.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1604.Id = "adxRibbonButton_f5181f01fed940fd911220ba9db5c385"
        Me.AdxRibbonButton1604.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1604.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1605
        '
        Me.AdxRibbonButton1605.Caption = "Average Daily Volume YTD"
        Me.AdxRibbonButton1605.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1605.Id = "adxRibbonButton_7cf96e8f8e36437386e5e99b7c0330fc"
        Me.AdxRibbonButton1605.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1605.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1606
        '
        Me.AdxRibbonButton1606.Caption = "Daily Volume As Percent Of 10 Day Average Volume"
        Me.AdxRibbonButton1606.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1606.Id = "adxRibbonButton_0288a7a2071c40de97d7ec24351efc95"
        Me.AdxRibbonButton1606.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1606.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu148
        '
        Me.AdxRibbonMenu148.Caption = "Total Volume Statistics"
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1607)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1608)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1609)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1610)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1611)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1612)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1613)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1614)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1615)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1616)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1617)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1618)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1619)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1620)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1621)
        Me.AdxRibbonMenu148.Controls.Add(Me.AdxRibbonButton1622)
        Me.AdxRibbonMenu148.Id = "adxRibbonMenu_1e3a891515be44c4a3940688eda0b74f"
        Me.AdxRibbonMenu148.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu148.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1607
        '
        Me.AdxRibbonButton1607.Caption = "Dollar Volume 1 Week"
        Me.AdxRibbonButton1607.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1607.Id = "adxRibbonButton_b5c820477bb3413eb55492cda31bd84d"
        Me.AdxRibbonButton1607.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1607.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1608
        '
        Me.AdxRibbonButton1608.Caption = "Total Volume 1 Week"
        Me.AdxRibbonButton1608.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1608.Id = "adxRibbonButton_38365a432dd548d7a697156383d92987"
        Me.AdxRibbonButton1608.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1608.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1609
        '
        Me.AdxRibbonButton1609.Caption = "Total Volume Last 10 Days"
        Me.AdxRibbonButton1609.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1609.Id = "adxRibbonButton_7a3a8eed8186444dbffc6c3ff685e5b7"
        Me.AdxRibbonButton1609.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1609.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1610
        '
        Me.AdxRibbonButton1610.Caption = "Total Volume Last 12 Months"
        Me.AdxRibbonButton1610.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1610.Id = "adxRibbonButton_bf63a1d8305b41bdab9d122f91df91cd"
        Me.AdxRibbonButton1610.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1610.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1611
        '
        Me.AdxRibbonButton1611.Caption = "Total Volume Last 13 Weeks"
        Me.AdxRibbonButton1611.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1611.Id = "adxRibbonButton_49c0429d90ca49d0839519e118248b4e"
        Me.AdxRibbonButton1611.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1611.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1612
        '
        Me.AdxRibbonButton1612.Caption = "Total Volume Last 2 Weeks"
        Me.AdxRibbonButton1612.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1612.Id = "adxRibbonButton_2d372406e77c49acaaac6d107ba8eb08"
        Me.AdxRibbonButton1612.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1612.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1613
        '
        Me.AdxRibbonButton1613.Caption = "Total Volume Last 20 Days"
        Me.AdxRibbonButton1613.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1613.Id = "adxRibbonButton_b55a97baaef3408a9c069546b02f1fc0"
        Me.AdxRibbonButton1613.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1613.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1614
        '
        Me.AdxRibbonButton1614.Caption = "Total Volume Last 26 Weeks"
        Me.AdxRibbonButton1614.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1614.Id = "adxRibbonButton_f108147ec91f4582ae86660269d14a52"
        Me.AdxRibbonButton1614.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1614.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1615
        '
        Me.AdxRibbonButton1615.Caption = "Total Volume Last 3 Months"
        Me.AdxRibbonButton1615.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1615.Id = "adxRibbonButton_1491370aaba549709838eeab4c28f876"
        Me.AdxRibbonButton1615.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1615.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1616
        '
        Me.AdxRibbonButton1616.Caption = "Total Volume Last 4 Weeks"
        Me.AdxRibbonButton1616.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1616.Id = "adxRibbonButton_0f664d32379141dfbab479854f90a53d"
        Me.AdxRibbonButton1616.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1616.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1617
        '
        Me.AdxRibbonButton1617.Caption = "Total Volume Last 52 Weeks"
        Me.AdxRibbonButton1617.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1617.Id = "adxRibbonButton_a789faafae1d4c8bb5a5ab65718d5016"
        Me.AdxRibbonButton1617.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1617.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1618
        '
        Me.AdxRibbonButton1618.Caption = "Total Volume Last 6 Months"
        Me.AdxRibbonButton1618.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1618.Id = "adxRibbonButton_952636ecda004a0fa0ac400c49dd884f"
        Me.AdxRibbonButton1618.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1618.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1619
        '
        Me.AdxRibbonButton1619.Caption = "Total Volume Last 9 Months"
        Me.AdxRibbonButton1619.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1619.Id = "adxRibbonButton_fdbb49776e2d4807a9d8fdc4d903a543"
        Me.AdxRibbonButton1619.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1619.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1620
        '
        Me.AdxRibbonButton1620.Caption = "Total Volume MTD"
        Me.AdxRibbonButton1620.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1620.Id = "adxRibbonButton_63f3af8a93a942bfa4dc2b5036a3bdae"
        Me.AdxRibbonButton1620.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1620.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1621
        '
        Me.AdxRibbonButton1621.Caption = "Total Volume YTD"
        Me.AdxRibbonButton1621.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1621.Id = "adxRibbonButton_3c4d0e981d734a5395260678836d09a5"
        Me.AdxRibbonButton1621.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1621.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1622
        '
        Me.AdxRibbonButton1622.Caption = "Weekly Volume As Percent Of Shares Outstanding"
        Me.AdxRibbonButton1622.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1622.Id = "adxRibbonButton_336320b3a86d4d83b5fb49f4dbf86a5e"
        Me.AdxRibbonButton1622.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1622.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu73
        '
        Me.AdxRibbonMenu73.Caption = "Range Analysis (Examples)"
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton383)
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton384)
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton1001)
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton385)
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton1002)
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton386)
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton387)
        Me.AdxRibbonMenu73.Controls.Add(Me.AdxRibbonButton394)
        Me.AdxRibbonMenu73.Id = "adxRibbonMenu_afb457fdda9841bd99858966b8ef5076"
        Me.AdxRibbonMenu73.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu73.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton383
        '
        Me.AdxRibbonButton383.Caption = "Close (Range High)"
        Me.AdxRibbonButton383.Id = "adxRibbonButton_978b807b48a845c88025e37df7f8bca6"
        Me.AdxRibbonButton383.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton383.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton384
        '
        Me.AdxRibbonButton384.Caption = "Low (Range Low)"
        Me.AdxRibbonButton384.Id = "adxRibbonButton_c37589f3e20a4d4d989340482d428184"
        Me.AdxRibbonButton384.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton384.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1001
        '
        Me.AdxRibbonButton1001.Caption = "Low (Range Low - Date)"
        Me.AdxRibbonButton1001.Id = "adxRibbonButton_517639b9f27146f3bb4267b655e9a8d4"
        Me.AdxRibbonButton1001.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1001.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton385
        '
        Me.AdxRibbonButton385.Caption = "High (Range High)"
        Me.AdxRibbonButton385.Id = "adxRibbonButton_c12af4ae41f949dca2f9c9aedaed0e49"
        Me.AdxRibbonButton385.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton385.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1002
        '
        Me.AdxRibbonButton1002.Caption = "High (Range High - Date)"
        Me.AdxRibbonButton1002.Id = "adxRibbonButton_a752e5f4235f49dc8098103adbb2f107"
        Me.AdxRibbonButton1002.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1002.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton386
        '
        Me.AdxRibbonButton386.Caption = "Volume (Range Average)"
        Me.AdxRibbonButton386.Id = "adxRibbonButton_caca5ba66ea6489fbd1401ee50800c37"
        Me.AdxRibbonButton386.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton386.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton387
        '
        Me.AdxRibbonButton387.Caption = "Dividends (Range Average)"
        Me.AdxRibbonButton387.Id = "adxRibbonButton_fe4441d5c6c54b709c0a5557ada38382"
        Me.AdxRibbonButton387.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton387.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton394
        '
        Me.AdxRibbonButton394.Caption = "Close (Rng Std Deviation)"
        Me.AdxRibbonButton394.Id = "adxRibbonButton_3d8b10db591c420a9670d45259a3af0b"
        Me.AdxRibbonButton394.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton394.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu141
        '
        Me.AdxRibbonMenu141.Caption = "Returns"
        Me.AdxRibbonMenu141.Controls.Add(Me.AdxRibbonButton1156)
        Me.AdxRibbonMenu141.Id = "adxRibbonMenu_ea67ecbe349c44bf890c56432c739882"
        Me.AdxRibbonMenu141.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu141.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1156
        '
        Me.AdxRibbonButton1156.Caption = "Returns"
        Me.AdxRibbonButton1156.Id = "adxRibbonButton_1e86ae837f1b4958b31473aebf641036"
        Me.AdxRibbonButton1156.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1156.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu142
        '
        Me.AdxRibbonMenu142.Caption = "Other"
        Me.AdxRibbonMenu142.Controls.Add(Me.AdxRibbonButton373)
        Me.AdxRibbonMenu142.Controls.Add(Me.AdxRibbonButton462)
        Me.AdxRibbonMenu142.Controls.Add(Me.AdxRibbonButton997)
        Me.AdxRibbonMenu142.Id = "adxRibbonMenu_8a8661e3ef2840148dfea2950a5255f6"
        Me.AdxRibbonMenu142.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu142.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton373
        '
        Me.AdxRibbonButton373.Caption = "Historical Asset Volatility (Annualized)"
        Me.AdxRibbonButton373.Id = "adxRibbonButton_94ed971d49254e82a0c34ef5966b0e2d"
        Me.AdxRibbonButton373.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton373.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton462
        '
        Me.AdxRibbonButton462.Caption = "Height and Base Vol"
        Me.AdxRibbonButton462.Id = "adxRibbonButton_c001abcf2401410c84081a56574faf7f"
        Me.AdxRibbonButton462.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton462.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton997
        '
        Me.AdxRibbonButton997.Caption = "EPS (Realized & Estimates)"
        Me.AdxRibbonButton997.Id = "adxRibbonButton_d9738ae724874bc3af2d2a7e83856391"
        Me.AdxRibbonButton997.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton997.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu183
        '
        Me.AdxRibbonMenu183.Caption = "Candle Analysis"
        Me.AdxRibbonMenu183.Controls.Add(Me.AdxRibbonButton1872)
        Me.AdxRibbonMenu183.Controls.Add(Me.AdxRibbonButton1873)
        Me.AdxRibbonMenu183.Controls.Add(Me.AdxRibbonButton1874)
        Me.AdxRibbonMenu183.Controls.Add(Me.AdxRibbonButton1875)
        Me.AdxRibbonMenu183.Controls.Add(Me.AdxRibbonButton1876)
        Me.AdxRibbonMenu183.Controls.Add(Me.AdxRibbonButton1877)
        Me.AdxRibbonMenu183.Id = "adxRibbonMenu_a0671255e60a4fcbb2d9956bc24f31f5"
        Me.AdxRibbonMenu183.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu183.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1872
        '
        Me.AdxRibbonButton1872.Caption = "Candle High Low Spread"
        Me.AdxRibbonButton1872.Id = "adxRibbonButton_0f007e81805549599218761f7f2c1231"
        Me.AdxRibbonButton1872.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1872.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1873
        '
        Me.AdxRibbonButton1873.Caption = "Candle High Low Mid Price"
        Me.AdxRibbonButton1873.Id = "adxRibbonButton_8c54fa410bd5450997e4b2df4683a81d"
        Me.AdxRibbonButton1873.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1873.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1874
        '
        Me.AdxRibbonButton1874.Caption = "Candle Real Body"
        Me.AdxRibbonButton1874.Id = "adxRibbonButton_0e97ec456f5a4259ace09244218076ce"
        Me.AdxRibbonButton1874.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1874.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1875
        '
        Me.AdxRibbonButton1875.Caption = "Candle Real Body Mid Price"
        Me.AdxRibbonButton1875.Id = "adxRibbonButton_3ec705fce4cb4ddc93210336289d89e0"
        Me.AdxRibbonButton1875.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1875.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1876
        '
        Me.AdxRibbonButton1876.Caption = "Candle Upper Shadow"
        Me.AdxRibbonButton1876.Id = "adxRibbonButton_b92bd03eccba443f859795f917784a38"
        Me.AdxRibbonButton1876.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1876.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1877
        '
        Me.AdxRibbonButton1877.Caption = "Candle Lower Shadow"
        Me.AdxRibbonButton1877.Id = "adxRibbonButton_befab2ccdbc74737b67a6938f446c70d"
        Me.AdxRibbonButton1877.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1877.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton382
        '
        Me.AdxRibbonButton382.Caption = "Simple Moving Average"
        Me.AdxRibbonButton382.Id = "adxRibbonButton_c69f76675e3444058d04a055bdecef97"
        Me.AdxRibbonButton382.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton382.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton460
        '
        Me.AdxRibbonButton460.Caption = "Exponential Moving Average"
        Me.AdxRibbonButton460.Id = "adxRibbonButton_e942cabe0a4b40228d1b6106459e87e2"
        Me.AdxRibbonButton460.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton460.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton467
        '
        Me.AdxRibbonButton467.Caption = "Triangular Moving Average"
        Me.AdxRibbonButton467.Id = "adxRibbonButton_9b047db820e34e698c91ae11a501c3e9"
        Me.AdxRibbonButton467.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton467.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton468
        '
        Me.AdxRibbonButton468.Caption = "Weighted Moving Average"
        Me.AdxRibbonButton468.Id = "adxRibbonButton_ba83a29af41242b8a2c4e98a4429d171"
        Me.AdxRibbonButton468.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton468.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton469
        '
        Me.AdxRibbonButton469.Caption = "Bollinger Band Upper"
        Me.AdxRibbonButton469.Id = "adxRibbonButton_f5139babc9ad4586a82305ea6b3b7bca"
        Me.AdxRibbonButton469.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton469.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton470
        '
        Me.AdxRibbonButton470.Caption = "Bollinger Band Middle"
        Me.AdxRibbonButton470.Id = "adxRibbonButton_bfcc5b80f10e49b3b8c92a6cee5b02b7"
        Me.AdxRibbonButton470.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton470.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton471
        '
        Me.AdxRibbonButton471.Caption = "Bollinger Band Lower"
        Me.AdxRibbonButton471.Id = "adxRibbonButton_794e2386bd994007b12b2411fc5de76a"
        Me.AdxRibbonButton471.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton471.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton984
        '
        Me.AdxRibbonButton984.Caption = "Parabolic SAR"
        Me.AdxRibbonButton984.Id = "adxRibbonButton_5752513d1b874503825f559430c649bd"
        Me.AdxRibbonButton984.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton984.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1822
        '
        Me.AdxRibbonButton1822.Caption = "Time Series Forecast"
        Me.AdxRibbonButton1822.Id = "adxRibbonButton_3c3fd6494b5d47eaa713fbe8600bc02a"
        Me.AdxRibbonButton1822.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1822.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1823
        '
        Me.AdxRibbonButton1823.Caption = "Typical Price"
        Me.AdxRibbonButton1823.Id = "adxRibbonButton_c6159f8941b6409095739ca918119f0d"
        Me.AdxRibbonButton1823.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1823.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1824
        '
        Me.AdxRibbonButton1824.Caption = "Weighted Close"
        Me.AdxRibbonButton1824.Id = "adxRibbonButton_b8d715042db94fdf89fcdc80d3a56a70"
        Me.AdxRibbonButton1824.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1824.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1825
        '
        Me.AdxRibbonButton1825.Caption = "Median Price"
        Me.AdxRibbonButton1825.Id = "adxRibbonButton_d24ac1a8a1834e8dbee5b88706b269b9"
        Me.AdxRibbonButton1825.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1825.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1826
        '
        Me.AdxRibbonButton1826.Caption = "Accumulated Distribution"
        Me.AdxRibbonButton1826.Id = "adxRibbonButton_e50c18b0f8d44aca849434e0ce27095d"
        Me.AdxRibbonButton1826.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1826.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1827
        '
        Me.AdxRibbonButton1827.Caption = "Accumulation Swing Index"
        Me.AdxRibbonButton1827.Id = "adxRibbonButton_06d89c27f5104d6889b6595cb044a58e"
        Me.AdxRibbonButton1827.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1827.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1828
        '
        Me.AdxRibbonButton1828.Caption = "Aroon Down"
        Me.AdxRibbonButton1828.Id = "adxRibbonButton_7be56b6fa64d4bea9755a50ff08d1682"
        Me.AdxRibbonButton1828.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1828.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1829
        '
        Me.AdxRibbonButton1829.Caption = "Aroon Up"
        Me.AdxRibbonButton1829.Id = "adxRibbonButton_dd882401057345bfb11d0d8b1af4f4ea"
        Me.AdxRibbonButton1829.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1829.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1830
        '
        Me.AdxRibbonButton1830.Caption = "Aroon Oscillator"
        Me.AdxRibbonButton1830.Id = "adxRibbonButton_222fb1c582124dc2b47a476d325f9706"
        Me.AdxRibbonButton1830.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1830.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1831
        '
        Me.AdxRibbonButton1831.Caption = "Average Directional Index Line"
        Me.AdxRibbonButton1831.Id = "adxRibbonButton_546df5ee906f4b27b4f83f3860176165"
        Me.AdxRibbonButton1831.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1831.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1832
        '
        Me.AdxRibbonButton1832.Caption = "Plus Directional Index"
        Me.AdxRibbonButton1832.Id = "adxRibbonButton_5c3c1bd84fa14a43a2dd37985519434a"
        Me.AdxRibbonButton1832.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1832.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1833
        '
        Me.AdxRibbonButton1833.Caption = "Minus Directional Index"
        Me.AdxRibbonButton1833.Id = "adxRibbonButton_803fedd5d1de41efa504ab85da123742"
        Me.AdxRibbonButton1833.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1833.Ribbons = DirectCast((AddinExpress.MSO.ADXRibbons.adxrbNoTabs), AddinExpress.MSO.ADXRibbons)

    End Sub

End Class
