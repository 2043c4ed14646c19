Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'AdxRibbonMenu120
        '
        AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1228)
        AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1229)
        AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1230)
        AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1231)
        AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1232)
        Me.AdxRibbonMenu120.Id = "adxRibbonMenu_4623476c06204684b6fa708aef370565"
        Me.AdxRibbonMenu120.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu120.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1214
        '
        Me.AdxRibbonButton1214.Caption = "Accounts Receivable Change"
        Me.AdxRibbonButton1214.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1214.Id = "adxRibbonButton_ead3c2dceda44a6e9b9eff7bad7b776b"
        Me.AdxRibbonButton1214.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1214.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1215
        '
        Me.AdxRibbonButton1215.Caption = "Accounts Receivables Days"
        Me.AdxRibbonButton1215.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1215.Id = "adxRibbonButton_c0d49991d61749c5acb2531286b704f6"
        Me.AdxRibbonButton1215.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1215.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1216
        '
        Me.AdxRibbonButton1216.Caption = "Asset Turnover"
        Me.AdxRibbonButton1216.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1216.Id = "adxRibbonButton_72747ea59eef4e4e9fd4b78bebba9719"
        Me.AdxRibbonButton1216.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1216.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1217
        '
        Me.AdxRibbonButton1217.Caption = "Change in Current Debt"
        Me.AdxRibbonButton1217.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1217.Id = "adxRibbonButton_bf88d44f573147b6b94b82006c65bd08"
        Me.AdxRibbonButton1217.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1217.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1218
        '
        Me.AdxRibbonButton1218.Caption = "Current Ratio"
        Me.AdxRibbonButton1218.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1218.Id = "adxRibbonButton_a57788944a1741eb8c3773139b59ea20"
        Me.AdxRibbonButton1218.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1218.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1219
        '
        Me.AdxRibbonButton1219.Caption = "Customer Liability on Acceptances"
        Me.AdxRibbonButton1219.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1219.Id = "adxRibbonButton_1ef4a10d1cfc42819f7208dbe9e00c1c"
        Me.AdxRibbonButton1219.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1219.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1220
        '
        Me.AdxRibbonButton1220.Caption = "Decrease on Deposits"
        Me.AdxRibbonButton1220.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1220.Id = "adxRibbonButton_14e668e65f644ba4b01a75c260688f7e"
        Me.AdxRibbonButton1220.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1220.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1221
        '
        Me.AdxRibbonButton1221.Caption = "Decrease in Loans"
        Me.AdxRibbonButton1221.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1221.Id = "adxRibbonButton_237d92d826ea434abfa6b9507915e687"
        Me.AdxRibbonButton1221.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1221.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1222
        '
        Me.AdxRibbonButton1222.Caption = "Federal HomeLoan Advances Increase (Decrease)"
        Me.AdxRibbonButton1222.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1222.Id = "adxRibbonButton_8b0bd73ce50f4c9dbcabd21755bbd908"
        Me.AdxRibbonButton1222.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1222.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1223
        '
        Me.AdxRibbonButton1223.Caption = "Float as Percent of Shares Outstanding"
        Me.AdxRibbonButton1223.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1223.Id = "adxRibbonButton_359fd62c5deb49a38ccea44b8f306ede"
        Me.AdxRibbonButton1223.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1223.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1224
        '
        Me.AdxRibbonButton1224.Caption = "Increase in Deposits"
        Me.AdxRibbonButton1224.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1224.Id = "adxRibbonButton_6150328625cc476a9c4f2605ad824c37"
        Me.AdxRibbonButton1224.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1224.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1225
        '
        Me.AdxRibbonButton1225.Caption = "Increase in Loans"
        Me.AdxRibbonButton1225.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1225.Id = "adxRibbonButton_cb8a9a99203d4d90a668261e7d82e152"
        Me.AdxRibbonButton1225.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1225.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1226
        '
        Me.AdxRibbonButton1226.Caption = "Insurance Policy Liabilities - Insurance"
        Me.AdxRibbonButton1226.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1226.Id = "adxRibbonButton_3d6d217fd6b7486a8b330180f54c7b70"
        Me.AdxRibbonButton1226.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1226.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1227
        '
        Me.AdxRibbonButton1227.Caption = "Invested Capital - Total"
        Me.AdxRibbonButton1227.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1227.Id = "adxRibbonButton_3db22843249c40cd91b18b1e4638c18c"
        Me.AdxRibbonButton1227.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1227.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1228
        '
        Me.AdxRibbonButton1228.Caption = "Receivables Per Day Sales"
        Me.AdxRibbonButton1228.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1228.Id = "adxRibbonButton_c93c110f67d049e6bad54676ed32e239"
        Me.AdxRibbonButton1228.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1228.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1229
        '
        Me.AdxRibbonButton1229.Caption = "Receivables Turnover"
        Me.AdxRibbonButton1229.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1229.Id = "adxRibbonButton_2d0315f1f4da47e8842fad6516595199"
        Me.AdxRibbonButton1229.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1229.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1230
        '
        Me.AdxRibbonButton1230.Caption = "Research and Development as Percent of Sales"
        Me.AdxRibbonButton1230.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1230.Id = "adxRibbonButton_ab8f5a79ee314d2081e3475e6cbf2753"
        Me.AdxRibbonButton1230.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1230.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1231
        '
        Me.AdxRibbonButton1231.Caption = "Reserves Increase (Decrease)"
        Me.AdxRibbonButton1231.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1231.Id = "adxRibbonButton_cfc0f88dc51847a08fb7f1efb99065c4"
        Me.AdxRibbonButton1231.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1231.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1232
        '
        Me.AdxRibbonButton1232.Caption = "Total Debt to Equity Ratio"
        Me.AdxRibbonButton1232.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1232.Id = "adxRibbonButton_53c266a68f2a4ef8b4e1a28b15b92d06"
        Me.AdxRibbonButton1232.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1232.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu118
        '
        Me.AdxRibbonMenu118.Caption = "Stock Holders Equity"
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1233)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1234)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1235)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1236)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1237)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1238)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1239)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1240)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1241)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1242)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1243)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1244)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1245)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1246)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1247)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1248)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1249)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1250)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1251)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1252)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1253)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1254)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1255)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1256)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1257)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1258)
        AdxRibbonMenu118.Controls.Add(Me.AdxRibbonButton1259)
        Me.AdxRibbonMenu118.Id = "adxRibbonMenu_385c2b5db3b74672b5ee6d57d4188b05"
        Me.AdxRibbonMenu118.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu118.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1233
        '
        Me.AdxRibbonButton1233.Caption = "Additional Paid - In Capital or Capital Surplus (including Deferred Compensation)"
        Me.AdxRibbonButton1233.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1233.Id = "adxRibbonButton_abeedf9d6e804d8a8dfde8cd490642c9"
        Me.AdxRibbonButton1233.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1233.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1234
        '
        Me.AdxRibbonButton1234.Caption = "Cash Flow Per Share"
        Me.AdxRibbonButton1234.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1234.Id = "adxRibbonButton_8844b8b84ce94edbbfae4c02cc974e63"
        Me.AdxRibbonButton1234.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1234.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1235
        '
        Me.AdxRibbonButton1235.Caption = "Cash Per Share"
        Me.AdxRibbonButton1235.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1235.Id = "adxRibbonButton_d1752b61673f42c3b7de6a54747e6eee"
        Me.AdxRibbonButton1235.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1235.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1236
        '
        Me.AdxRibbonButton1236.Caption = "Common Shares Outstanding - Security Level"
        Me.AdxRibbonButton1236.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1236.Id = "adxRibbonButton_2004ea5b02d8442088d2a05eb33c7c80"
        Me.AdxRibbonButton1236.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1236.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1237
        '
        Me.AdxRibbonButton1237.Caption = "Common Shares Used to Calculate EPS - Fully Diluted"
        Me.AdxRibbonButton1237.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1237.Id = "adxRibbonButton_43c58d4ba0a44a109616f64fd30cbfe0"
        Me.AdxRibbonButton1237.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1237.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1238
        '
        Me.AdxRibbonButton1238.Caption = "Common Stock Par or Carry Value"
        Me.AdxRibbonButton1238.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1238.Id = "adxRibbonButton_e1511c75abcd452eabb4363abf714bf5"
        Me.AdxRibbonButton1238.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1238.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1239
        '
        Me.AdxRibbonButton1239.Caption = "Dividend Ex-Date"
        Me.AdxRibbonButton1239.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1239.Id = "adxRibbonButton_25124e57d40a45358024c7ed626e9395"
        Me.AdxRibbonButton1239.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1239.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1240
        '
        Me.AdxRibbonButton1240.Caption = "Dividend Ex-Date, Semi-Annual"
        Me.AdxRibbonButton1240.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1240.Id = "adxRibbonButton_20897e447817421ba79fe23f47245345"
        Me.AdxRibbonButton1240.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1240.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1241
        '
        Me.AdxRibbonButton1241.Caption = "Dividend Rate"
        Me.AdxRibbonButton1241.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1241.Id = "adxRibbonButton_442d6583122342c89992530f4c9b7908"
        Me.AdxRibbonButton1241.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1241.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1242
        '
        Me.AdxRibbonButton1242.Caption = "Dividend Yield - Daily"
        Me.AdxRibbonButton1242.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1242.Id = "adxRibbonButton_25678b4f663b46c3b635a84566498c33"
        Me.AdxRibbonButton1242.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1242.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1243
        '
        Me.AdxRibbonButton1243.Caption = "Dividend Yield - Fiscal"
        Me.AdxRibbonButton1243.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1243.Id = "adxRibbonButton_6ae4920ad9ca4cfb9f3ca2e969db353c"
        Me.AdxRibbonButton1243.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1243.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1244
        '
        Me.AdxRibbonButton1244.Caption = "Dividend Yield - Security"
        Me.AdxRibbonButton1244.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1244.Id = "adxRibbonButton_3b6b82de40864cb7a8dd9a635fe6cc73"
        Me.AdxRibbonButton1244.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1244.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1245
        '
        Me.AdxRibbonButton1245.Caption = "Dividends Per Share - Security"
        Me.AdxRibbonButton1245.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1245.Id = "adxRibbonButton_231cb5f78afb46308ce81cbd576497f3"
        Me.AdxRibbonButton1245.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1245.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1246
        '
        Me.AdxRibbonButton1246.Caption = "Dividends Per Share - Security, Semi-Annual"
        Me.AdxRibbonButton1246.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1246.Id = "adxRibbonButton_9d3648d11fe644b082880eb40db7b6d9"
        Me.AdxRibbonButton1246.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1246.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1247
        '
        Me.AdxRibbonButton1247.Caption = "Dividends Per Share LTM- Security"
        Me.AdxRibbonButton1247.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1247.Id = "adxRibbonButton_534c98914da24d69a7490ef5d85113b7"
        Me.AdxRibbonButton1247.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1247.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1248
        '
        Me.AdxRibbonButton1248.Caption = "Dollar Volume 1 Week"
        Me.AdxRibbonButton1248.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1248.Id = "adxRibbonButton_15e976a113b64e5690f1ce58ec918918"
        Me.AdxRibbonButton1248.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1248.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1249
        '
        Me.AdxRibbonButton1249.Caption = "Earnings Per Share - Fiscal Period"
        Me.AdxRibbonButton1249.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1249.Id = "adxRibbonButton_e1e9f43d7c0e47d6a5ddc9b914397382"
        Me.AdxRibbonButton1249.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1249.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1250
        '
        Me.AdxRibbonButton1250.Caption = "Percent of Shares Oustanding Held By Insiders"
        Me.AdxRibbonButton1250.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1250.Id = "adxRibbonButton_0db20eb60338488098b30f9673ffa49e"
        Me.AdxRibbonButton1250.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1250.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1251
        '
        Me.AdxRibbonButton1251.Caption = "Retained Earnings"
        Me.AdxRibbonButton1251.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1251.Id = "adxRibbonButton_52b473cc2ba944538166478bc6f4a296"
        Me.AdxRibbonButton1251.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1251.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1252
        '
        Me.AdxRibbonButton1252.Caption = "Securities in Custody"
        Me.AdxRibbonButton1252.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1252.Id = "adxRibbonButton_f55ea7ea01414118a8c899e1a129c2fe"
        Me.AdxRibbonButton1252.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1252.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1253
        '
        Me.AdxRibbonButton1253.Caption = "Shares - Number of Closely Held"
        Me.AdxRibbonButton1253.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1253.Id = "adxRibbonButton_4f86711100c744128356438005892bdf"
        Me.AdxRibbonButton1253.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1253.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1254
        '
        Me.AdxRibbonButton1254.Caption = "Shares Held By Institutions"
        Me.AdxRibbonButton1254.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1254.Id = "adxRibbonButton_69ad1cfdad38485d9b2c88a018236650"
        Me.AdxRibbonButton1254.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1254.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1255
        '
        Me.AdxRibbonButton1255.Caption = "Shares Outstanding"
        Me.AdxRibbonButton1255.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1255.Id = "adxRibbonButton_f2f2211103c140f691e2ff84d4c9bde4"
        Me.AdxRibbonButton1255.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1255.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1256
        '
        Me.AdxRibbonButton1256.Caption = "Shares Outstanding - Current"
        Me.AdxRibbonButton1256.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1256.Id = "adxRibbonButton_1aa87ce1c9a54f4aa291f91a23a42a1c"
        Me.AdxRibbonButton1256.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1256.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1257
        '
        Me.AdxRibbonButton1257.Caption = "Short Interest Shares"
        Me.AdxRibbonButton1257.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1257.Id = "adxRibbonButton_271fba869f29455e85df38a3bfee9cb0"
        Me.AdxRibbonButton1257.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1257.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1258
        '
        Me.AdxRibbonButton1258.Caption = "Tier 1 Capital"
        Me.AdxRibbonButton1258.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1258.Id = "adxRibbonButton_eafd89aeb2444fcd90b20da7e4df66e2"
        Me.AdxRibbonButton1258.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1258.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1259
        '
        Me.AdxRibbonButton1259.Caption = "Tier 2 Capital"
        Me.AdxRibbonButton1259.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1259.Id = "adxRibbonButton_ee3780704b8c4c91a27366ff14aff360"
        Me.AdxRibbonButton1259.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1259.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu18
        '
        Me.AdxRibbonMenu18.Caption = "Metrices and Ratios"
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1260)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1261)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1262)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1263)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1264)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1265)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1266)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1267)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1268)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1269)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1270)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1271)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1272)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1273)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1274)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1276)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1275)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1277)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1278)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1279)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1280)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1281)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1282)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1283)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1284)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1285)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1286)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1287)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1288)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1289)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1290)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1291)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1292)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1293)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1294)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1295)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1296)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1297)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1298)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1299)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1300)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1301)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1302)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1303)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1304)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1305)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1306)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1307)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1308)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1309)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1310)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1311)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1312)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1313)
        AdxRibbonMenu18.Controls.Add(Me.AdxRibbonButton1314)
        Me.AdxRibbonMenu18.Id = "adxRibbonMenu_977b9c29a50043a69042dc96f84412a3"
        Me.AdxRibbonMenu18.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu18.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1260
        '
        Me.AdxRibbonButton1260.Caption = "1 Year Annual Revenue Growth Rate"
        Me.AdxRibbonButton1260.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1260.Id = "adxRibbonButton_c2f6fdd75d9e4261bef1e4289d7bb90d"
        Me.AdxRibbonButton1260.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1260.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1261
        '
        Me.AdxRibbonButton1261.Caption = "3 Year Annual Capital Spending Growth Rate"
        Me.AdxRibbonButton1261.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1261.Id = "adxRibbonButton_ef26e787b4d040c09d4f0e1a71b7b499"
        Me.AdxRibbonButton1261.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1261.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1262
        '
        Me.AdxRibbonButton1262.Caption = "3 Year Annual Dividend Growth Rate"
        Me.AdxRibbonButton1262.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1262.Id = "adxRibbonButton_b621426cf00c400d9b272c9dba8c6322"
        Me.AdxRibbonButton1262.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1262.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1263
        '
        Me.AdxRibbonButton1263.Caption = "3 Year Annual Income Growth Rate"
        Me.AdxRibbonButton1263.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1263.Id = "adxRibbonButton_bd0250453d294b6e81380cff65f7d38c"
        Me.AdxRibbonButton1263.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1263.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1264
        '
        Me.AdxRibbonButton1264.Caption = "3 Year Annual R&D Growth Rate"
        Me.AdxRibbonButton1264.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1264.Id = "adxRibbonButton_85772c533ccf4b3bb024fc01758a3b5a"
        Me.AdxRibbonButton1264.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1264.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1265
        '
        Me.AdxRibbonButton1265.Caption = "3 Year Annual Revenue Growth Rate"
        Me.AdxRibbonButton1265.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1265.Id = "adxRibbonButton_3f84c7cedd034f08b2a7385823109f9e"
        Me.AdxRibbonButton1265.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1265.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1266
        '
        Me.AdxRibbonButton1266.Caption = "5 Year Annual Capital Spending Growth Rate"
        Me.AdxRibbonButton1266.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1266.Id = "adxRibbonButton_25549bb627fb4febb478871da2fce2b9"
        Me.AdxRibbonButton1266.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1266.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1267
        '
        Me.AdxRibbonButton1267.Caption = "5 Year Annual Dividend Growth Rate"
        Me.AdxRibbonButton1267.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1267.Id = "adxRibbonButton_87a95332b4c74343b8d3f623aa02bb6e"
        Me.AdxRibbonButton1267.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1267.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1268
        '
        Me.AdxRibbonButton1268.Caption = "5 Year Annual R&D Growth Rate"
        Me.AdxRibbonButton1268.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1268.Id = "adxRibbonButton_a9ae4342f6944162b0b0cd67f02bd5de"
        Me.AdxRibbonButton1268.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1268.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1269
        '
        Me.AdxRibbonButton1269.Caption = "5 Year Annual Revenue Growth Rate"
        Me.AdxRibbonButton1269.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1269.Id = "adxRibbonButton_7f27bd19846d40ba954e70e9777463d6"
        Me.AdxRibbonButton1269.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1269.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1270
        '
        Me.AdxRibbonButton1270.Caption = "5 Year Average Debt Equity Ratio"
        Me.AdxRibbonButton1270.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1270.Id = "adxRibbonButton_d438751f0d974456ae0c00f4ac20da39"
        Me.AdxRibbonButton1270.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1270.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1271
        '
        Me.AdxRibbonButton1271.Caption = "5 Year Average Gross Profit Margin"
        Me.AdxRibbonButton1271.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1271.Id = "adxRibbonButton_c11eddb73d474da1ba0aa196b7808b47"
        Me.AdxRibbonButton1271.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1271.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1272
        '
        Me.AdxRibbonButton1272.Caption = "5 Year Average Net Profit Margin"
        Me.AdxRibbonButton1272.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1272.Id = "adxRibbonButton_9e9c9385ef034f749f208131c2ae8067"
        Me.AdxRibbonButton1272.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1272.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1273
        '
        Me.AdxRibbonButton1273.Caption = "5 Year Average PERatio"
        Me.AdxRibbonButton1273.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1273.Id = "adxRibbonButton_d1fe41f396044960bfb1651aaaf6640b"
        Me.AdxRibbonButton1273.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1273.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1274
        '
        Me.AdxRibbonButton1274.Caption = "5 Year Average Pre Tax Profit Margin"
        Me.AdxRibbonButton1274.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1274.Id = "adxRibbonButton_3907334290344b518af640b5a86d4778"
        Me.AdxRibbonButton1274.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1274.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1276
        '
        Me.AdxRibbonButton1276.Caption = "5 Year Average R&D As Percent of Sales"
        Me.AdxRibbonButton1276.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1276.Id = "adxRibbonButton_d6e176de1054462aa3be75b046d6b9df"
        Me.AdxRibbonButton1276.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1276.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1275
        '
        Me.AdxRibbonButton1275.Caption = "5 Year Average Return on Assets"
        Me.AdxRibbonButton1275.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1275.Id = "adxRibbonButton_340709fe794c46f7b4fc2f8c9644fbda"
        Me.AdxRibbonButton1275.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1275.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1277
        '
        Me.AdxRibbonButton1277.Caption = "5 Year Average Return On Equity"
        Me.AdxRibbonButton1277.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1277.Id = "adxRibbonButton_a63a8ada80b44038b8121ea16a64c7b1"
        Me.AdxRibbonButton1277.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1277.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1278
        '
        Me.AdxRibbonButton1278.Caption = "5 Year Average Return on Invested Capital"
        Me.AdxRibbonButton1278.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1278.Id = "adxRibbonButton_655c028a2d3d4d7d8762c9439e11e921"
        Me.AdxRibbonButton1278.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1278.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1279
        '
        Me.AdxRibbonButton1279.Caption = "5 Year Average SG&A As Percent of Sales"
        Me.AdxRibbonButton1279.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1279.Id = "adxRibbonButton_0bc3313ed63843f7b5a9dc052012c681"
        Me.AdxRibbonButton1279.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1279.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1280
        '
        Me.AdxRibbonButton1280.Caption = "5 Year High PERatio"
        Me.AdxRibbonButton1280.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1280.Id = "adxRibbonButton_b6618a72be9c40e7a434251017908cd4"
        Me.AdxRibbonButton1280.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1280.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1281
        '
        Me.AdxRibbonButton1281.Caption = "5 Year Low PERatio"
        Me.AdxRibbonButton1281.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1281.Id = "adxRibbonButton_00a864f2897a4f849d8496d8891dcf37"
        Me.AdxRibbonButton1281.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1281.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1282
        '
        Me.AdxRibbonButton1282.Caption = "ADR To Common Share Ratio"
        Me.AdxRibbonButton1282.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1282.Id = "adxRibbonButton_7d0665422cb54341b6e6f6c32ba6b9df"
        Me.AdxRibbonButton1282.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1282.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1283
        '
        Me.AdxRibbonButton1283.Caption = "Beta"
        Me.AdxRibbonButton1283.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1283.Id = "adxRibbonButton_9f27588ddc95427fbd2e0d071ce9327f"
        Me.AdxRibbonButton1283.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1283.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1284
        '
        Me.AdxRibbonButton1284.Caption = "Beta 12 Month"
        Me.AdxRibbonButton1284.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1284.Id = "adxRibbonButton_9f9e3b7e9a9342b3aa76214f790352f0"
        Me.AdxRibbonButton1284.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1284.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1285
        '
        Me.AdxRibbonButton1285.Caption = "Beta 24 Month"
        Me.AdxRibbonButton1285.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1285.Id = "adxRibbonButton_68e9aa9d131043c4941ac64d806b15bf"
        Me.AdxRibbonButton1285.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1285.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1286
        '
        Me.AdxRibbonButton1286.Caption = "Beta 36 Month"
        Me.AdxRibbonButton1286.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1286.Id = "adxRibbonButton_f50e0843c90b49f695aef548c386ac06"
        Me.AdxRibbonButton1286.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1286.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1287
        '
        Me.AdxRibbonButton1287.Caption = "Beta 60 Month"
        Me.AdxRibbonButton1287.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1287.Id = "adxRibbonButton_628bc4817f0149119edf9e9f70325558"
        Me.AdxRibbonButton1287.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1287.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1288
        '
        Me.AdxRibbonButton1288.Caption = "Leverage Ratio"
        Me.AdxRibbonButton1288.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1288.Id = "adxRibbonButton_a8e2849ff8bb41f084bca04eec9d6705"
        Me.AdxRibbonButton1288.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1288.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1289
        '
        Me.AdxRibbonButton1289.Caption = "Long Term Debt to Equity Ratio"
        Me.AdxRibbonButton1289.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1289.Id = "adxRibbonButton_f866b535421641e784bea6c5e819d611"
        Me.AdxRibbonButton1289.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1289.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1290
        '
        Me.AdxRibbonButton1290.Caption = "Long Term Debt to Total Capital"
        Me.AdxRibbonButton1290.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1290.Id = "adxRibbonButton_1ed170cdeab344ea9765827152ff6d13"
        Me.AdxRibbonButton1290.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1290.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1291
        '
        Me.AdxRibbonButton1291.Caption = "Payout Ratio"
        Me.AdxRibbonButton1291.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1291.Id = "adxRibbonButton_2c3ffbb29a154b5ea036c42d838fa74c"
        Me.AdxRibbonButton1291.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1291.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1292
        '
        Me.AdxRibbonButton1292.Caption = "PE Ratio"
        Me.AdxRibbonButton1292.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1292.Id = "adxRibbonButton_1c4f54c219b145e694b94dfa4837b554"
        Me.AdxRibbonButton1292.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1292.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1293
        '
        Me.AdxRibbonButton1293.Caption = "PE Ratio - Fiscal"
        Me.AdxRibbonButton1293.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1293.Id = "adxRibbonButton_ec3551e0fdc245aabca5d207f584881c"
        Me.AdxRibbonButton1293.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1293.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1294
        '
        Me.AdxRibbonButton1294.Caption = "PE Ratio - Security Level"
        Me.AdxRibbonButton1294.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1294.Id = "adxRibbonButton_9177edb0aef0450eb27f6f2e73a79cef"
        Me.AdxRibbonButton1294.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1294.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1295
        '
        Me.AdxRibbonButton1295.Caption = "Pre Tax Interest Coverage Ratio"
        Me.AdxRibbonButton1295.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1295.Id = "adxRibbonButton_f52c24ec6ebf43f7a8211cbdd1233553"
        Me.AdxRibbonButton1295.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1295.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1296
        '
        Me.AdxRibbonButton1296.Caption = "Price to Book"
        Me.AdxRibbonButton1296.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1296.Id = "adxRibbonButton_08c924175d144e44bb275f9c585e49ad"
        Me.AdxRibbonButton1296.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1296.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1297
        '
        Me.AdxRibbonButton1297.Caption = "Price to Book - Fiscal"
        Me.AdxRibbonButton1297.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1297.Id = "adxRibbonButton_56f3223563da4e1aa0ac2be2fbcedd9e"
        Me.AdxRibbonButton1297.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1297.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1298
        '
        Me.AdxRibbonButton1298.Caption = "Price to Cash Flow"
        Me.AdxRibbonButton1298.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1298.Id = "adxRibbonButton_ab7f464ef4624355963d66496f78048d"
        Me.AdxRibbonButton1298.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1298.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1299
        '
        Me.AdxRibbonButton1299.Caption = "Price to Earnings Growth Ratio"
        Me.AdxRibbonButton1299.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1299.Id = "adxRibbonButton_82d38789e0b64492868e430de81dd053"
        Me.AdxRibbonButton1299.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1299.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1300
        '
        Me.AdxRibbonButton1300.Caption = "Price To Free Cash Flow"
        Me.AdxRibbonButton1300.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1300.Id = "adxRibbonButton_17318c2e63b6400c8847e4a28549af3a"
        Me.AdxRibbonButton1300.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1300.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1301
        '
        Me.AdxRibbonButton1301.Caption = "Price To Sales - Fiscal"
        Me.AdxRibbonButton1301.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1301.Id = "adxRibbonButton_4738868947d14aa480e1bd1973e7789f"
        Me.AdxRibbonButton1301.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1301.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1302
        '
        Me.AdxRibbonButton1302.Caption = "Price To Tangible Book"
        Me.AdxRibbonButton1302.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1302.Id = "adxRibbonButton_926cbeace2114df68695ca22539d8247"
        Me.AdxRibbonButton1302.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1302.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1303
        '
        Me.AdxRibbonButton1303.Caption = "Price To Tangible Book - Fiscal"
        Me.AdxRibbonButton1303.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1303.Id = "adxRibbonButton_f1318824a8764943b459a3c9f06062e0"
        Me.AdxRibbonButton1303.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1303.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1304
        '
        Me.AdxRibbonButton1304.Caption = "Quick Ratio"
        Me.AdxRibbonButton1304.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1304.Id = "adxRibbonButton_5293fdb7bdd9448b8b8b419e38db5f5d"
        Me.AdxRibbonButton1304.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1304.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1305
        '
        Me.AdxRibbonButton1305.Caption = "Return On Assets"
        Me.AdxRibbonButton1305.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1305.Id = "adxRibbonButton_f55328c1743d429cb65b6dff793d59f7"
        Me.AdxRibbonButton1305.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1305.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1306
        '
        Me.AdxRibbonButton1306.Caption = "Return on Average Total Equity"
        Me.AdxRibbonButton1306.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1306.Id = "adxRibbonButton_fa2fd504f3f940e481b33eb15fb51c96"
        Me.AdxRibbonButton1306.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1306.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1307
        '
        Me.AdxRibbonButton1307.Caption = "Return on Common Equity"
        Me.AdxRibbonButton1307.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1307.Id = "adxRibbonButton_b811492066544728b6405102618749e0"
        Me.AdxRibbonButton1307.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1307.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1308
        '
        Me.AdxRibbonButton1308.Caption = "Revenue Per Share"
        Me.AdxRibbonButton1308.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1308.Id = "adxRibbonButton_facab0391c88426ea3912ce674fc4a40"
        Me.AdxRibbonButton1308.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1308.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1309
        '
        Me.AdxRibbonButton1309.Caption = "Revenue To Assets"
        Me.AdxRibbonButton1309.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1309.Id = "adxRibbonButton_17a2badc124f498eb30e62554cf69b57"
        Me.AdxRibbonButton1309.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1309.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1310
        '
        Me.AdxRibbonButton1310.Caption = "Tangible Book Value Per Share"
        Me.AdxRibbonButton1310.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1310.Id = "adxRibbonButton_38e8a458b6ec4f78a483f85e9e0b9c0c"
        Me.AdxRibbonButton1310.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1310.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1311
        '
        Me.AdxRibbonButton1311.Caption = "Market Capitalization"
        Me.AdxRibbonButton1311.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1311.Id = "adxRibbonButton_e38d72d7f8084473a97e38b49ac8738e"
        Me.AdxRibbonButton1311.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1311.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1312
        '
        Me.AdxRibbonButton1312.Caption = "Market Capitalization - Fiscal"
        Me.AdxRibbonButton1312.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1312.Id = "adxRibbonButton_f5b51020a86249ccaa71004fcc546d0a"
        Me.AdxRibbonButton1312.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1312.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1313
        '
        Me.AdxRibbonButton1313.Caption = "Market Capitalization - Security Level"
        Me.AdxRibbonButton1313.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1313.Id = "adxRibbonButton_85829a06a9b84c86898b2af06c1fb031"
        Me.AdxRibbonButton1313.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1313.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1314
        '
        Me.AdxRibbonButton1314.Caption = "Market Capitalization Fully Diluted"
        Me.AdxRibbonButton1314.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1314.Id = "adxRibbonButton_9047050124634375aa1729a957139916"
        Me.AdxRibbonButton1314.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1314.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu12
        '
        Me.AdxRibbonMenu12.Caption = "Price Movements"
        AdxRibbonMenu12.Controls.Add(Me.AdxRibbonMenu121)
        AdxRibbonMenu12.Controls.Add(Me.AdxRibbonMenu122)
        AdxRibbonMenu12.Controls.Add(Me.AdxRibbonMenu123)
        AdxRibbonMenu12.Controls.Add(Me.AdxRibbonMenu124)
        AdxRibbonMenu12.Controls.Add(Me.AdxRibbonMenu125)
        Me.AdxRibbonMenu12.Id = "adxRibbonMenu_e01b4bca34274b0a867f560ce3ded98f"
        Me.AdxRibbonMenu12.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu12.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu121
        '
        Me.AdxRibbonMenu121.Caption = "Price Movement Statistics"
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton134)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton135)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton136)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton137)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton138)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton139)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton140)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton141)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton142)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton143)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton145)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton147)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton148)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton151)
        AdxRibbonMenu121.Controls.Add(Me.AdxRibbonButton152)
        Me.AdxRibbonMenu121.Id = "adxRibbonMenu_83dfe208e05d4b8da5425796f321d58f"
        Me.AdxRibbonMenu121.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu121.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton134
        '
        Me.AdxRibbonButton134.Caption = "5 Day Moving Average"
        Me.AdxRibbonButton134.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton134.Id = "adxRibbonButton_e0b5d3441cfa4fd885cc2bc6dc86faef"
        Me.AdxRibbonButton134.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton134.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton135
        '
        Me.AdxRibbonButton135.Caption = "10 Day Moving Average"
        Me.AdxRibbonButton135.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton135.Id = "adxRibbonButton_0faf302b8a824ea19ac767750c4b68eb"
        Me.AdxRibbonButton135.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton135.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton136
        '
        Me.AdxRibbonButton136.Caption = "50 Day Moving Average"
        Me.AdxRibbonButton136.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton136.Id = "adxRibbonButton_f970fdd6eb5d4aa7bf791d90efcef8f9"
        Me.AdxRibbonButton136.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton136.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton137
        '
        Me.AdxRibbonButton137.Caption = "10 Week Moving Average"
        Me.AdxRibbonButton137.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton137.Id = "adxRibbonButton_14502cc53fa24dfa81f70448772b07f9"
        Me.AdxRibbonButton137.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton137.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton138
        '
        Me.AdxRibbonButton138.Caption = "200 Day Moving Average"
        Me.AdxRibbonButton138.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton138.Id = "adxRibbonButton_90a8c17150884e2cad0f30a06e422e50"
        Me.AdxRibbonButton138.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton138.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton139
        '
        Me.AdxRibbonButton139.Caption = "30 Day Moving Average"
        Me.AdxRibbonButton139.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton139.Id = "adxRibbonButton_af133f6bfb23479b9b3ba2466d829220"
        Me.AdxRibbonButton139.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton139.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton140
        '
        Me.AdxRibbonButton140.Caption = "Average Daily Percent Price Change 4 Weeks"
        Me.AdxRibbonButton140.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton140.Id = "adxRibbonButton_14dfa6c8210844639001641923989157"
        Me.AdxRibbonButton140.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton140.Ribbons = CType(524288L, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton141
        '
        Me.AdxRibbonButton141.Caption = "Percent Price Change 1 Week"
        Me.AdxRibbonButton141.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton141.Id = "adxRibbonButton_bbee196352874d08b8367c0b70c06f85"
    End Sub
End Class
