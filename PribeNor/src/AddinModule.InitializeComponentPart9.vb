Imports System.Runtime.InteropServices
Imports AddinExpress.MSO


Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Add-in Express automatic code - editing is discouraged! "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddinModule))
        Me.AdxRibbonButton1659.Id = "adxRibbonButton_dace4dacf288487a93ec5614ac492e7f"
        Me.AdxRibbonButton1659.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1659.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1660.Caption = "Convexity to Maturity Date"
        Me.AdxRibbonButton1660.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1660.Id = "adxRibbonButton_e068dd65560844e09caee39c3e35f663"
        Me.AdxRibbonButton1660.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1660.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1661.Caption = "Convexity To Maturity Time"
        Me.AdxRibbonButton1661.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1661.Id = "adxRibbonButton_7c364dba4dc64a2b9ec58f0afd0c1444"
        Me.AdxRibbonButton1661.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1661.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1662.Caption = "Convexity To Worst"
        Me.AdxRibbonButton1662.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1662.Id = "adxRibbonButton_33eea18cfefb45949581a4ea5f38a790"
        Me.AdxRibbonButton1662.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1662.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1663.Caption = "Convexity To Worst Date"
        Me.AdxRibbonButton1663.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1663.Id = "adxRibbonButton_34ad56c730fa4bd0b232a15819dab795"
        Me.AdxRibbonButton1663.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1663.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1664.Caption = "Convexity To Worst Time"
        Me.AdxRibbonButton1664.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1664.Id = "adxRibbonButton_c8bfc9c285b945b389bc3579d2cf0e49"
        Me.AdxRibbonButton1664.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1664.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu157.Caption = "Accrued Interest"
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1665)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1666)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1667)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1668)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1669)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1670)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1671)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1672)
        Me.AdxRibbonMenu157.Controls.Add(Me.AdxRibbonButton1673)
        Me.AdxRibbonMenu157.Id = "adxRibbonMenu_d2fe6df272ea43af8280abbb30591fdb"
        Me.AdxRibbonMenu157.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu157.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1665.Caption = "Accrued Interest"
        Me.AdxRibbonButton1665.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1665.Id = "adxRibbonButton_98949d13a84f4696aeb3a89f1829a46f"
        Me.AdxRibbonButton1665.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1665.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1666.Caption = "Accrued Interest Date"
        Me.AdxRibbonButton1666.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1666.Id = "adxRibbonButton_1d6f0976a4554b6db53291eb2ea86303"
        Me.AdxRibbonButton1666.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1666.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1667.Caption = "Accrued Interest Day Count"
        Me.AdxRibbonButton1667.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1667.Id = "adxRibbonButton_23017e3e6a5c4709a5a50c8af0410edb"
        Me.AdxRibbonButton1667.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1667.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1668.Caption = "Accrued Interest D Plus 3"
        Me.AdxRibbonButton1668.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1668.Id = "adxRibbonButton_2ca424aa43e8444fa8695937f48ff48b"
        Me.AdxRibbonButton1668.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1668.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1669.Caption = "Accrued Interest Time"
        Me.AdxRibbonButton1669.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1669.Id = "adxRibbonButton_151a592e1c5d4880ab2a73d69ef26dd2"
        Me.AdxRibbonButton1669.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1669.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1670.Caption = "Daily Accrued Interest"
        Me.AdxRibbonButton1670.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1670.Id = "adxRibbonButton_2780c72ae4b340f49f7dc8164f5f1bfa"
        Me.AdxRibbonButton1670.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1670.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1671.Caption = "Ex Dividend Accrued Interest Set Date"
        Me.AdxRibbonButton1671.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1671.Id = "adxRibbonButton_70ca08f488154c099998de614cb0a7ab"
        Me.AdxRibbonButton1671.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1671.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1672.Caption = "Ex Dividend Accrued Interest Trade Date"
        Me.AdxRibbonButton1672.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1672.Id = "adxRibbonButton_4ffb7a5015704520884c1b49c209404e"
        Me.AdxRibbonButton1672.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1672.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1673.Caption = "No of Accrued Days"
        Me.AdxRibbonButton1673.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1673.Id = "adxRibbonButton_b75aecde95004325becd1ce43a4ce543"
        Me.AdxRibbonButton1673.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1673.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu158.Caption = "Duration"
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1674)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1675)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1676)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1677)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1678)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1679)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1680)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1681)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1682)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1683)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1684)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1685)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1686)
        Me.AdxRibbonMenu158.Controls.Add(Me.AdxRibbonButton1687)
        Me.AdxRibbonMenu158.Id = "adxRibbonMenu_a0c668fa185d41d8bdf0501a92ae3322"
        Me.AdxRibbonMenu158.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu158.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1674.Caption = "Duration to Maturity"
        Me.AdxRibbonButton1674.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1674.Id = "adxRibbonButton_c91bdb79f41a44848f51029607d72e93"
        Me.AdxRibbonButton1674.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1674.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1675.Caption = "Duration to Maturity Date"
        Me.AdxRibbonButton1675.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1675.Id = "adxRibbonButton_f55da02189164cf7a35912cbfe9d9cb6"
        Me.AdxRibbonButton1675.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1675.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1676.Caption = "Duration to Maturity Time"
        Me.AdxRibbonButton1676.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1676.Id = "adxRibbonButton_4159ee7982ce4997a49c8ef53fe847a7"
        Me.AdxRibbonButton1676.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1676.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1677.Caption = "Duration to Next Call"
        Me.AdxRibbonButton1677.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1677.Id = "adxRibbonButton_79e3526f160e474fad77fc956e6e5101"
        Me.AdxRibbonButton1677.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1677.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1678.Caption = "Duration to Next Coupon Maturity"
        Me.AdxRibbonButton1678.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1678.Id = "adxRibbonButton_f465fbf094f34cd98c7273a196330ca5"
        Me.AdxRibbonButton1678.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1678.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1679.Caption = "Duration to Next Coupon Maturity Date"
        Me.AdxRibbonButton1679.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1679.Id = "adxRibbonButton_92e7c502efa54adfaacf720176237218"
        Me.AdxRibbonButton1679.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1679.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1680.Caption = "Duration to Next Coupon Maturity Time"
        Me.AdxRibbonButton1680.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1680.Id = "adxRibbonButton_e04f898d951a4ebebab0a295f581304b"
        Me.AdxRibbonButton1680.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1680.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1681.Caption = "Duration to Worst"
        Me.AdxRibbonButton1681.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1681.Id = "adxRibbonButton_6439889bf7a94d178db82f4e5c6e86be"
        Me.AdxRibbonButton1681.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1681.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1682.Caption = "Duration to Worst Date"
        Me.AdxRibbonButton1682.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1682.Id = "adxRibbonButton_ca6c50499872469daa4a2e15df77edc6"
        Me.AdxRibbonButton1682.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1682.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1683.Caption = "Duration to Worst Time"
        Me.AdxRibbonButton1683.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1683.Id = "adxRibbonButton_4acbdc900d104bbab148568ffbcc923a"
        Me.AdxRibbonButton1683.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1683.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1684.Caption = "Modified Duration to Maturity"
        Me.AdxRibbonButton1684.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1684.Id = "adxRibbonButton_8b6f590fde4e430a8df6d2f3554c1a4d"
        Me.AdxRibbonButton1684.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1684.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1685.Caption = "Modified Duration to Maturity Date"
        Me.AdxRibbonButton1685.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1685.Id = "adxRibbonButton_d90c12003fee4843bc133082881cc991"
        Me.AdxRibbonButton1685.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1685.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1686.Caption = "Modified Duration to Maturity Time"
        Me.AdxRibbonButton1686.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1686.Id = "adxRibbonButton_168efb2b4a424b94b9948215af85715b"
        Me.AdxRibbonButton1686.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1686.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1687.Caption = "Modified Duration to Maturity to Next Call"
        Me.AdxRibbonButton1687.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1687.Id = "adxRibbonButton_9e89787486f444dab82a4bb932606c79"
        Me.AdxRibbonButton1687.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1687.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu159.Caption = "Option Adjusted Spread"
        Me.AdxRibbonMenu159.Controls.Add(Me.AdxRibbonButton1688)
        Me.AdxRibbonMenu159.Controls.Add(Me.AdxRibbonButton1689)
        Me.AdxRibbonMenu159.Controls.Add(Me.AdxRibbonButton1690)
        Me.AdxRibbonMenu159.Id = "adxRibbonMenu_3175786306a8484aae7e08f2789f3278"
        Me.AdxRibbonMenu159.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu159.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1688.Caption = "Option Adjusted Spread"
        Me.AdxRibbonButton1688.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1688.Id = "adxRibbonButton_a547c53bd81e44afaa7572e96a73dcf6"
        Me.AdxRibbonButton1688.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1688.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1689.Caption = "Option Adjusted Spread Date"
        Me.AdxRibbonButton1689.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1689.Id = "adxRibbonButton_51eb75af105e4a7cbba77d5f4223928d"
        Me.AdxRibbonButton1689.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1689.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1690.Caption = "Option Adjusted Spread Time"
        Me.AdxRibbonButton1690.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1690.Id = "adxRibbonButton_73ae6c1e7779483a9465f4633e5c04dc"
        Me.AdxRibbonButton1690.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1690.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu160.Caption = "Yield"
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1691)
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1692)
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1693)
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1694)
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1695)
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1696)
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1697)
        Me.AdxRibbonMenu160.Controls.Add(Me.AdxRibbonButton1698)
        Me.AdxRibbonMenu160.Id = "adxRibbonMenu_951cfb87873e449bb2265ac2078e7ad9"
        Me.AdxRibbonMenu160.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu160.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1691.Caption = "Bond Yield"
        Me.AdxRibbonButton1691.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1691.Id = "adxRibbonButton_f2c7b2d2f81640f2ba41eb00944a026a"
        Me.AdxRibbonButton1691.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1691.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1692.Caption = "Discount Yield"
        Me.AdxRibbonButton1692.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1692.Id = "adxRibbonButton_8be7e683793e4094b3fc7cb9f2fb1795"
        Me.AdxRibbonButton1692.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1692.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1693.Caption = "Dicount Yield Date"
        Me.AdxRibbonButton1693.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1693.Id = "adxRibbonButton_f0a8791758ae44939a1f966d061e77b2"
        Me.AdxRibbonButton1693.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1693.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1694.Caption = "Yield To Maturity"
        Me.AdxRibbonButton1694.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1694.Id = "adxRibbonButton_2087f8f4f1824e499616b778d13a3bda"
        Me.AdxRibbonButton1694.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1694.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1695.Caption = "Yield to Maturity Date"
        Me.AdxRibbonButton1695.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1695.Id = "adxRibbonButton_92923f22c14f45b3bd76e02816faa267"
        Me.AdxRibbonButton1695.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1695.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1696.Caption = "Yield to Maturity Time"
        Me.AdxRibbonButton1696.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1696.Id = "adxRibbonButton_a16c10860fca48a3a72fb71898705728"
        Me.AdxRibbonButton1696.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1696.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1697.Caption = "Yield To Next Call"
        Me.AdxRibbonButton1697.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1697.Id = "adxRibbonButton_92c8989d46e6432382150f4e44370ad4"
        Me.AdxRibbonButton1697.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1697.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1698.Caption = "Yield To Next Call Date"
        Me.AdxRibbonButton1698.Description = "Availability: Corp Bonds"
        Me.AdxRibbonButton1698.Id = "adxRibbonButton_f9d5b7fba9ef4d7f880cd69aa6498319"
        Me.AdxRibbonButton1698.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1698.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenuSeparator2.Caption = "Other"
        Me.AdxRibbonMenuSeparator2.Id = "adxRibbonMenuSeparator_8b1cf597877a4ca499dad8e4173f5bae"
        Me.AdxRibbonMenuSeparator2.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu90.Caption = "Real Time Data Options"
        Me.AdxRibbonMenu90.Controls.Add(Me.AdxRibbonMenuSeparator7)
        Me.AdxRibbonMenu90.Controls.Add(Me.AdxRibbonCheckBox10)
        Me.AdxRibbonMenu90.Controls.Add(Me.AdxRibbonCheckBox12)
        Me.AdxRibbonMenu90.Description = "Refine your RealtimeData Function Command"
        Me.AdxRibbonMenu90.Id = "adxRibbonMenu_0b485904f01748cf84e8981b34b63f23"
        Me.AdxRibbonMenu90.Image = 0
        Me.AdxRibbonMenu90.ImageList = Me.ImageList3
        Me.AdxRibbonMenu90.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu90.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.adxLarge
        Me.AdxRibbonMenu90.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenuSeparator7.Caption = "Global Ribbon Options"
        Me.AdxRibbonMenuSeparator7.Id = "adxRibbonMenuSeparator_d6b4f7df5a56420da0495c072fe9a542"
        Me.AdxRibbonMenuSeparator7.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox10.Caption = "Return Report Type"
        Me.AdxRibbonCheckBox10.Description = "Checking this will return the report type for a given RealtimeData Field"
        Me.AdxRibbonCheckBox10.Id = "adxRibbonCheckBox_06cedbaf9ccb4835af1d3b720375f725"
        Me.AdxRibbonCheckBox10.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox12.Caption = "Return Unit"
        Me.AdxRibbonCheckBox12.Description = "Checking this will return the unit for a given RealtimeData Field"
        Me.AdxRibbonCheckBox12.Id = "adxRibbonCheckBox_34cdfd7aa8584c8f9bb949426dadbe4b"
        Me.AdxRibbonCheckBox12.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "dash.png")
        Me.AdxRibbonButton376.Caption = "All Available Real-Time Fields"
        Me.AdxRibbonButton376.Description = "Display and Search all Real Time Fields"
        Me.AdxRibbonButton376.Id = "adxRibbonButton_d31d81f1a4d441b2b90c8d57ce32efb7"
        Me.AdxRibbonButton376.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton376.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.StockFields.Caption = "Historical Time Series Fields"
        Me.StockFields.Controls.Add(Me.Historical)
        Me.StockFields.Controls.Add(Me.AdxRibbonMenu94)
        Me.StockFields.Controls.Add(Me.AdxRibbonMenu29)
        Me.StockFields.Controls.Add(Me.AdxRibbonMenu92)
        Me.StockFields.Controls.Add(Me.AdxRibbonMenu140)
        Me.StockFields.Controls.Add(Me.AdxRibbonMenu61)
        Me.StockFields.Controls.Add(Me.AdxRibbonMenuSeparator1)
        Me.StockFields.Controls.Add(Me.AdxRibbonMenu64)
        Me.StockFields.Controls.Add(Me.AdxRibbonButton377)
        Me.StockFields.Id = "adxRibbonMenu_a5a7f8a288d443788ebbb2a6f69ffbde"
        Me.StockFields.Image = 4
        Me.StockFields.ImageList = Me.ImageList1
        Me.StockFields.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.StockFields.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.adxLarge
        Me.StockFields.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.StockFields.ScreenTip = "Access Historical Time Series on a Particular Ticker"
        Me.StockFields.Size = AddinExpress.MSO.ADXRibbonXControlSize.adxrcBig
        Me.StockFields.SuperTip = "=HistoricalData(Symbol, Field, Start, End, Frequency)    In order to change any p" & _
    "art of a HistoricalData Function, you must use Ctrl+Shift+Enter"
        Me.Historical.Caption = "Historical Single Asset Data"
        Me.Historical.Controls.Add(Me.AdxRibbonMenu176)
        Me.Historical.Controls.Add(Me.AdxRibbonMenu177)
        Me.Historical.Id = "adxRibbonMenu_a1fcb8fcb1dd4f56bce6967c403745b3"
        Me.Historical.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Historical.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu176.Caption = "All"
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonMenu161)
        Me.AdxRibbonMenu176.Controls.Add(Me.Close)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton1700)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton1699)
        Me.AdxRibbonMenu176.Controls.Add(Me.Open)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton1701)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton1702)
        Me.AdxRibbonMenu176.Controls.Add(Me.High)
        Me.AdxRibbonMenu176.Controls.Add(Me.Low)
        Me.AdxRibbonMenu176.Controls.Add(Me.Volume)
        Me.AdxRibbonMenu176.Controls.Add(Me.Split)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton390)
        Me.AdxRibbonMenu176.Controls.Add(Me.ExDividend)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton1703)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton1704)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdjustedHigh)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdjustedLow)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdjustedVolume)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdjustedClose)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdjustedOpen)
        Me.AdxRibbonMenu176.Controls.Add(Me.AdxRibbonButton1778)
        Me.AdxRibbonMenu176.Id = "adxRibbonMenu_035e1d49a21a47b88c98a0e447300c8d"
        Me.AdxRibbonMenu176.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu176.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu161.Caption = "Adjustment Factors"
        Me.AdxRibbonMenu161.Controls.Add(Me.AdxRibbonCheckBox14)
        Me.AdxRibbonMenu161.Controls.Add(Me.AdxRibbonCheckBox15)
        Me.AdxRibbonMenu161.Controls.Add(Me.AdxRibbonCheckBox16)
        Me.AdxRibbonMenu161.Controls.Add(Me.AdxRibbonCheckBox17)
        Me.AdxRibbonMenu161.Controls.Add(Me.AdxRibbonCheckBox19)
        Me.AdxRibbonMenu161.Controls.Add(Me.AdxRibbonCheckBox18)
        Me.AdxRibbonMenu161.Id = "adxRibbonMenu_0eb02beb17f64043b1d8bf026b8195f4"
        Me.AdxRibbonMenu161.Image = 0
        Me.AdxRibbonMenu161.ImageList = Me.ImageList3
        Me.AdxRibbonMenu161.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu161.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox14.Caption = "Split Only"
        Me.AdxRibbonCheckBox14.Id = "adxRibbonCheckBox_af8c69dbea8c49d09ea1995cc55d0f4c"
        Me.AdxRibbonCheckBox14.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox15.Caption = "Cash Dividend"
        Me.AdxRibbonCheckBox15.Id = "adxRibbonCheckBox_b0d9d950f10b42aa8bf7f98fbf096589"
        Me.AdxRibbonCheckBox15.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox16.Caption = "Split and Proportional Cash Dividend"
        Me.AdxRibbonCheckBox16.Id = "adxRibbonCheckBox_a8130a92d7494095986c9f4069b339f8"
        Me.AdxRibbonCheckBox16.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox17.Caption = "Split and Cash Dividend"
        Me.AdxRibbonCheckBox17.Id = "adxRibbonCheckBox_608b300158b3487f8d4210ec4bd25492"
        Me.AdxRibbonCheckBox17.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox19.Caption = "None"
        Me.AdxRibbonCheckBox19.Id = "adxRibbonCheckBox_f11c7aee65b84ae28abe8ca879087ba4"
        Me.AdxRibbonCheckBox19.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonCheckBox18.Caption = "All"
        Me.AdxRibbonCheckBox18.Id = "adxRibbonCheckBox_f45a17ec9d2a4f0b883f2649cf32706e"
        Me.AdxRibbonCheckBox18.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.Close.Caption = "Close"
        Me.Close.Description = "Availability: All"
        Me.Close.Id = "adxRibbonButton_f441c3fa0b5146feb9503accb28cdd8e"
        Me.Close.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Close.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1700.Caption = "Change from Last Close"
        Me.AdxRibbonButton1700.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1700.Id = "adxRibbonButton_b730db6a96db4c1badaddf07be16bda8"
        Me.AdxRibbonButton1700.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1700.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1699.Caption = "Percent Change from Close"
        Me.AdxRibbonButton1699.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1699.Id = "adxRibbonButton_8c1452284681438282d7bf897835985e"
        Me.AdxRibbonButton1699.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1699.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.Open.Caption = "Open"
        Me.Open.Description = "Availability: All"
        Me.Open.Id = "adxRibbonButton_aab4b9825a0f4b02b26572e7491eb756"
        Me.Open.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Open.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1701.Caption = "Change from Open"
        Me.AdxRibbonButton1701.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1701.Id = "adxRibbonButton_7b1fa17246d14bff9d79a41b5c45f905"
        Me.AdxRibbonButton1701.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1701.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1702.Caption = "Percent Change From Open"
        Me.AdxRibbonButton1702.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1702.Id = "adxRibbonButton_388f62f72ded415f8f3b5928b73a0058"
        Me.AdxRibbonButton1702.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1702.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.High.Caption = "High"
        Me.High.Description = "Availability: All"
        Me.High.Id = "adxRibbonButton_bf8a12e1befc44cdbf061f5543dced98"
        Me.High.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.High.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.Low.Caption = "Low"
        Me.Low.Description = "Availability: All"
        Me.Low.Id = "adxRibbonButton_52424f24dceb4b92a84c6aeed8fdcbe9"
        Me.Low.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Low.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.Volume.Caption = "Volume"
        Me.Volume.Description = "Availability: All"
        Me.Volume.Id = "adxRibbonButton_50e5e840d61f4588a4dc53ed44f59b3e"
        Me.Volume.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Volume.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.Split.Caption = "Split"
        Me.Split.Description = "Availability: US and Intl Equity"
        Me.Split.Id = "adxRibbonButton_a64148038b4847ff950404c86b1096e8"
        Me.Split.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Split.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton390.Caption = "Dividends"
        Me.AdxRibbonButton390.Description = "Availability: US Equities"
        Me.AdxRibbonButton390.Id = "adxRibbonButton_e6f99a31760842ddb1e8a20a05ce9ec7"
        Me.AdxRibbonButton390.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton390.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.ExDividend.Caption = "Ex-Dividend"
        Me.ExDividend.Description = "Availability: US Equities"
        Me.ExDividend.Id = "adxRibbonButton_309f1456e8bc4f5b9ac3fa70e220720f"
        Me.ExDividend.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ExDividend.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1703.Caption = "Cumulative Cash Dividend"
        Me.AdxRibbonButton1703.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1703.Id = "adxRibbonButton_5c5193de2cfc44b594e525aa67e5fb82"
        Me.AdxRibbonButton1703.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1703.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1704.Caption = "Stock Dividend Ratio"
        Me.AdxRibbonButton1704.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1704.Id = "adxRibbonButton_9b2ecc6690174326b53ef09ddeef82aa"
        Me.AdxRibbonButton1704.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1704.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdjustedHigh.Caption = "Adj. High"
        Me.AdjustedHigh.Description = "Availability: US and Intl Equity"
        Me.AdjustedHigh.Id = "adxRibbonButton_d530c64f441b4e44829cf624f45d2954"
        Me.AdjustedHigh.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdjustedHigh.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdjustedLow.Caption = "Adj. Low"
        Me.AdjustedLow.Description = "Availability: US and Intl Equity"
        Me.AdjustedLow.Id = "adxRibbonButton_d6ed7abe9e684d3e8ca0f48c74c62082"
        Me.AdjustedLow.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdjustedLow.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdjustedVolume.Caption = "Adj. Volume"
        Me.AdjustedVolume.Description = "Availability: US and Intl Equity"
        Me.AdjustedVolume.Id = "adxRibbonButton_456051ddb8334551b0b9b3f7358012ba"
        Me.AdjustedVolume.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdjustedVolume.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdjustedClose.Caption = "Adj. Close"
        Me.AdjustedClose.Description = "Availability: US and Intl Equity"
        Me.AdjustedClose.Id = "adxRibbonButton_9a8919ecd4a745ec9fce831b21efad16"
        Me.AdjustedClose.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdjustedClose.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdjustedOpen.Caption = "Adj. Open"
        Me.AdjustedOpen.Description = "Availability: US and Intl Equity"
        Me.AdjustedOpen.Id = "adxRibbonButton_7c76d20b5dcd46049971549c39236324"
        Me.AdjustedOpen.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdjustedOpen.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1778.Caption = "All"
        Me.AdxRibbonButton1778.Description = "Availability: US Equities"
        Me.AdxRibbonButton1778.Id = "adxRibbonButton_72b0ce8b2819427eb8268b5c640f047b"
        Me.AdxRibbonButton1778.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1778.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu177.Caption = "Futures"
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1769)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1770)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1771)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1772)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1773)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1774)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1775)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1776)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonButton1777)
        Me.AdxRibbonMenu177.Controls.Add(Me.AdxRibbonMenu28)
        Me.AdxRibbonMenu177.Id = "adxRibbonMenu_23bc9065f7334445a7794ca286d01b49"
        Me.AdxRibbonMenu177.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu177.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1769.Caption = "Open"
        Me.AdxRibbonButton1769.Description = "Availability: Futures"
        Me.AdxRibbonButton1769.Id = "adxRibbonButton_54a17900654d4cdcbfdafdd1447670f1"
        Me.AdxRibbonButton1769.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1769.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1770.Caption = "High"
        Me.AdxRibbonButton1770.Description = "Availability: Futures"
        Me.AdxRibbonButton1770.Id = "adxRibbonButton_792570e7543948fc9a5c86ff7d32d56a"
        Me.AdxRibbonButton1770.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1770.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1771.Caption = "Low"
        Me.AdxRibbonButton1771.Description = "Availability: Futures"
        Me.AdxRibbonButton1771.Id = "adxRibbonButton_b5eee0cc332846909937e4b314d87019"
        Me.AdxRibbonButton1771.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1771.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1772.Caption = "Close"
        Me.AdxRibbonButton1772.Description = "Availability: Futures"
        Me.AdxRibbonButton1772.Id = "adxRibbonButton_eb7282e2044641ec85e63575a0bc5462"
        Me.AdxRibbonButton1772.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1772.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1773.Caption = "Change"
        Me.AdxRibbonButton1773.Description = "Availability: Futures"
        Me.AdxRibbonButton1773.Id = "adxRibbonButton_0edc5be9c3e7434096368eabf925e6cc"
        Me.AdxRibbonButton1773.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1773.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1774.Caption = "Volume"
        Me.AdxRibbonButton1774.Description = "Availability: Futures"
        Me.AdxRibbonButton1774.Id = "adxRibbonButton_d32ded584ea8422894774406e1031838"
        Me.AdxRibbonButton1774.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1774.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1775.Caption = "Settle"
        Me.AdxRibbonButton1775.Description = "Availability: Futures"
        Me.AdxRibbonButton1775.Id = "adxRibbonButton_0be3a8731a2a4e04bc5c544ea57113de"
        Me.AdxRibbonButton1775.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1775.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1776.Caption = "Open Interest"
        Me.AdxRibbonButton1776.Description = "Availability: Futures"
        Me.AdxRibbonButton1776.Id = "adxRibbonButton_78f2398794864268b367a5fb1f02502c"
        Me.AdxRibbonButton1776.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1776.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1777.Caption = "All"
        Me.AdxRibbonButton1777.Description = "Availability: Futures"
        Me.AdxRibbonButton1777.Id = "adxRibbonButton_50441474f1814c07a8f6b6dc4503c3fc"
        Me.AdxRibbonButton1777.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1777.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu28.Caption = "Adjustment / Roll Methods"
        Me.AdxRibbonMenu28.Controls.Add(Me.AdxRibbonButton144)
        Me.AdxRibbonMenu28.Controls.Add(Me.AdxRibbonButton146)
        Me.AdxRibbonMenu28.Controls.Add(Me.AdxRibbonButton149)
        Me.AdxRibbonMenu28.Controls.Add(Me.AdxRibbonButton150)
        Me.AdxRibbonMenu28.Controls.Add(Me.AdxRibbonButton342)
        Me.AdxRibbonMenu28.Id = "adxRibbonMenu_640c1ce81554442baab2bafaddfcc6c4"
        Me.AdxRibbonMenu28.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu28.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton144.Caption = "Raw Prices / Last Trading Day"
        Me.AdxRibbonButton144.Description = "Availability: Futures"
        Me.AdxRibbonButton144.Id = "adxRibbonButton_7a111ff333c64f82bddb4e79456b44fe"
        Me.AdxRibbonButton144.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton144.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton146.Caption = "Forwards Panama / First Day of Month"
        Me.AdxRibbonButton146.Description = "Availability: Futures"
        Me.AdxRibbonButton146.Id = "adxRibbonButton_d1637c9ac96c41d7b9b2faebf87928bb"
        Me.AdxRibbonButton146.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton146.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton149.Caption = "Backwards Panama / Open Interest Switch"
        Me.AdxRibbonButton149.Description = "Availability: Futures"
        Me.AdxRibbonButton149.Id = "adxRibbonButton_467024a5eed04d8d8fe74e7a332f2364"
        Me.AdxRibbonButton149.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton149.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton150.Caption = "Backwards Ratio / Last Trading Day"
        Me.AdxRibbonButton150.Description = "Availability: Futures"
        Me.AdxRibbonButton150.Id = "adxRibbonButton_d19ac2acbc704c9ebec9bbeb3e1cd217"
        Me.AdxRibbonButton150.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton150.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton342.Caption = "Calendar Weighted / First Day of Month"
        Me.AdxRibbonButton342.Description = "Availability: Futures"
        Me.AdxRibbonButton342.Id = "adxRibbonButton_e5ce160fbb254444a21a0c049c75eac4"
        Me.AdxRibbonButton342.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton342.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu94.Caption = "Profile and Key Metrics"
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton879)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton982)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton985)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton991)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton992)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton993)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton995)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1061)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1062)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1063)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1066)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1067)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1068)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1069)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1070)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1071)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1072)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1073)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1074)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1075)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1076)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1077)
        Me.AdxRibbonMenu94.Controls.Add(Me.AdxRibbonButton1078)
        Me.AdxRibbonMenu94.Id = "adxRibbonMenu_e3b99935c04b42f18c28635344fe395b"
        Me.AdxRibbonMenu94.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu94.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton879.Caption = "ADR To Common Share Ratio"
        Me.AdxRibbonButton879.Id = "adxRibbonButton_b284185448c74b32895e21d13614a887"
        Me.AdxRibbonButton879.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton879.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton982.Caption = "Book Value"
        Me.AdxRibbonButton982.Id = "adxRibbonButton_13aa32747d2443ad8d326cd5cd607f7f"
        Me.AdxRibbonButton982.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton982.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton985.Caption = "Book Value Per Share"
        Me.AdxRibbonButton985.Id = "adxRibbonButton_a6d63b7f4d3e4bf8a840f1d5796a617d"
        Me.AdxRibbonButton985.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton985.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton991.Caption = "Chief Executive Officer"
        Me.AdxRibbonButton991.Id = "adxRibbonButton_1bbdbfd9473548d3869285cc1a3e4153"
        Me.AdxRibbonButton991.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton991.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton992.Caption = "City"
        Me.AdxRibbonButton992.Id = "adxRibbonButton_bb35fda104fb44cca3b2040da86a0c59"
        Me.AdxRibbonButton992.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton992.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton993.Caption = "Currency"
        Me.AdxRibbonButton993.Id = "adxRibbonButton_5e88cfce0fda4adca00aa8de2751cabb"
        Me.AdxRibbonButton993.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton993.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton995.Caption = "Dividend Ex-Date"
        Me.AdxRibbonButton995.Id = "adxRibbonButton_80acec7b484e425eb1d89fdf31838405"
        Me.AdxRibbonButton995.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton995.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1061.Caption = "Dividends Per Share - Security"
        Me.AdxRibbonButton1061.Id = "adxRibbonButton_22907776d5664197a0b0c3d9682a73cf"
        Me.AdxRibbonButton1061.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1061.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1062.Caption = "Dividend Yield - Fiscal"
        Me.AdxRibbonButton1062.Id = "adxRibbonButton_ffa82872cbd847d392de6b02489ccb72"
        Me.AdxRibbonButton1062.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1062.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1063.Caption = "EBITDA"
        Me.AdxRibbonButton1063.Id = "adxRibbonButton_ea772ac6f7cc470682b6e658ca27866b"
        Me.AdxRibbonButton1063.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1063.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1066.Caption = "Gross Income Margin"
        Me.AdxRibbonButton1066.Id = "adxRibbonButton_25191551adb84e558442c88b0f563df6"
        Me.AdxRibbonButton1066.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1066.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1067.Caption = "Market Capitalization"
        Me.AdxRibbonButton1067.Id = "adxRibbonButton_3b6fb82eaea942a0bf06bb324acfb027"
        Me.AdxRibbonButton1067.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1067.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1068.Caption = "Market Capitalization - Fiscal"
        Me.AdxRibbonButton1068.Id = "adxRibbonButton_bd85e684b4a54661837f8a57944b5369"
        Me.AdxRibbonButton1068.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1068.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1069.Caption = "Net Income From Continuing Operations"
        Me.AdxRibbonButton1069.Id = "adxRibbonButton_e975868fbfa94abc9d5ffdc73797c069"
        Me.AdxRibbonButton1069.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1069.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1070.Caption = "Number of Employees"
        Me.AdxRibbonButton1070.Id = "adxRibbonButton_c8906d304c714084942a202bd3dd9029"
        Me.AdxRibbonButton1070.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1070.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1071.Caption = "Price To Book"
        Me.AdxRibbonButton1071.Id = "adxRibbonButton_574604ff26474a46a6e2a5bcf723197b"
        Me.AdxRibbonButton1071.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1071.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1072.Caption = "Revenue To Assets"
        Me.AdxRibbonButton1072.Id = "adxRibbonButton_1a6422ef656e46148bc38f4eb6c7daef"
        Me.AdxRibbonButton1072.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1072.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1073.Caption = "Shares Held By Institutions"
        Me.AdxRibbonButton1073.Id = "adxRibbonButton_8bb8476aa1a34a7b9feabd2aa0c5dfce"
        Me.AdxRibbonButton1073.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1073.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1074.Caption = "Short Interest Shares"
        Me.AdxRibbonButton1074.Id = "adxRibbonButton_4946b4ca02bf43fe94d32f5670d92929"
        Me.AdxRibbonButton1074.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1074.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1075.Caption = "Total Assets"
        Me.AdxRibbonButton1075.Id = "adxRibbonButton_46e34a3d6bf043cf9c35ab49106fe251"
        Me.AdxRibbonButton1075.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1075.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1076.Caption = "Total Debt"
        Me.AdxRibbonButton1076.Id = "adxRibbonButton_f9fac63ae0fe4b99b6b1622c04d37ef1"
        Me.AdxRibbonButton1076.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1076.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1077.Caption = "Total Enterprise Value"
        Me.AdxRibbonButton1077.Id = "adxRibbonButton_5e2545b43080435fb88ba6104148adff"
        Me.AdxRibbonButton1077.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1077.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1078.Caption = "Total Expenses"
        Me.AdxRibbonButton1078.Id = "adxRibbonButton_5043bb41b4c64d5587180b6c3965da35"
        Me.AdxRibbonButton1078.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1078.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu29.Caption = "Financials and Fundamentals"
        Me.AdxRibbonMenu29.Controls.Add(Me.AdxRibbonMenu30)
        Me.AdxRibbonMenu29.Controls.Add(Me.AdxRibbonMenu95)
        Me.AdxRibbonMenu29.Controls.Add(Me.AdxRibbonMenu32)
        Me.AdxRibbonMenu29.Controls.Add(Me.AdxRibbonMenu102)
        Me.AdxRibbonMenu29.Controls.Add(Me.AdxRibbonMenu103)
        Me.AdxRibbonMenu29.Id = "adxRibbonMenu_040f69a5f7b4453f8d40490ff4aad400"
        Me.AdxRibbonMenu29.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu29.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu30.Caption = "Balance Sheet"
        Me.AdxRibbonMenu30.Controls.Add(Me.AdxRibbonButton1080)
        Me.AdxRibbonMenu30.Controls.Add(Me.AdxRibbonMenu33)
        Me.AdxRibbonMenu30.Controls.Add(Me.AdxRibbonMenu47)
        Me.AdxRibbonMenu30.Id = "adxRibbonMenu_e04f15e4d3c4417dbf97297f404303ef"
        Me.AdxRibbonMenu30.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu30.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1080.Caption = "Latest Balance Sheet"
        Me.AdxRibbonButton1080.Id = "adxRibbonButton_f75ff5ae1dce43778b56ad08b53e3ac4"
        Me.AdxRibbonButton1080.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1080.Ribbons = CType((AddinExpress.MSO.ADXRibbons.adxrbExcelWorkbook Or AddinExpress.MSO.ADXRibbons.adxrbRibbonBuilder), AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu33.Caption = "Assets"
        Me.AdxRibbonMenu33.Controls.Add(Me.AdxRibbonButton124)

    End Sub
#End Region
End Class
