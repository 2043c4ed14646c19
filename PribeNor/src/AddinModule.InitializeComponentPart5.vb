Partial Public Class AddinModule
  Inherits AddinExpress.MSO.ADXAddinModule

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart5()

		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton88)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton89)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1803)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1802)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton90)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton537)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton536)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton91)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton92)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1804)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton93)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton94)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton95)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton96)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton97)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1807)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton98)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton99)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton100)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1789)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton101)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton102)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1797)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1799)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton103)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton104)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton461)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton535)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1796)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1798)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1805)
		Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1806)
		Me.AdxRibbonMenu9.Id = "adxRibbonMenu_2fda2bf3e241451b9fdc1c682b44dce9"
		Me.AdxRibbonMenu9.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonMenu9.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton49.Caption = "Ask"
		Me.AdxRibbonButton49.Description = "Availability: All"
		Me.AdxRibbonButton49.Id = "adxRibbonButton_58623421201041e4829ababc176c3450"
		Me.AdxRibbonButton49.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton49.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton59.Caption = "Ask Size"
		Me.AdxRibbonButton59.Description = "Availability: All"
		Me.AdxRibbonButton59.Id = "adxRibbonButton_c7ddbdb4c91d4a3e94baa8852dc14196"
		Me.AdxRibbonButton59.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton59.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton60.Caption = "Average Volume"
		Me.AdxRibbonButton60.Description = "Availability: All"
		Me.AdxRibbonButton60.Id = "adxRibbonButton_40deeb7c802b4bc1b0f364f8e843e1fe"
		Me.AdxRibbonButton60.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton60.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton61.Caption = "Beta"
		Me.AdxRibbonButton61.Description = "Availability: All"
		Me.AdxRibbonButton61.Id = "adxRibbonButton_9934601b86864d6aa19cba7f6f07b3ca"
		Me.AdxRibbonButton61.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton61.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton62.Caption = "Bid"
		Me.AdxRibbonButton62.Description = "Availability: All"
		Me.AdxRibbonButton62.Id = "adxRibbonButton_acedbb3659ae49b2a4fca6f894e6fc41"
		Me.AdxRibbonButton62.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton62.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton63.Caption = "Bid Size"
		Me.AdxRibbonButton63.Description = "Availability: All"
		Me.AdxRibbonButton63.Id = "adxRibbonButton_6d4e529e7cab4483aa8051b64ae2fd70"
		Me.AdxRibbonButton63.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton63.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1645.Caption = "Change"
		Me.AdxRibbonButton1645.Description = "Availability: All"
		Me.AdxRibbonButton1645.Id = "adxRibbonButton_59ccab30113c4c1e99e16bded9e2388b"
		Me.AdxRibbonButton1645.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1645.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1646.Caption = "Change in Percent"
		Me.AdxRibbonButton1646.Description = "Availability: All"
		Me.AdxRibbonButton1646.Id = "adxRibbonButton_e9ef188d3381494595844b28f21821f7"
		Me.AdxRibbonButton1646.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1646.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton105.Caption = "Close"
		Me.AdxRibbonButton105.Description = "Availability: All"
		Me.AdxRibbonButton105.Id = "adxRibbonButton_c684bc13f2f9454a9be0319f0f23d159"
		Me.AdxRibbonButton105.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton105.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton366.Caption = "CloseAt=MTD"
		Me.AdxRibbonButton366.Id = "adxRibbonButton_ce1f6237b3004e1a8ceffb21726dc34a"
		Me.AdxRibbonButton366.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton366.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton350.Caption = "CloseAt=YTD"
		Me.AdxRibbonButton350.Id = "adxRibbonButton_98c0a4c742e64f518165d8fceeaa7547"
		Me.AdxRibbonButton350.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton350.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton344.Caption = "Contract Size"
		Me.AdxRibbonButton344.Id = "adxRibbonButton_f64bcd298b1044c6aa6b59f06f385822"
		Me.AdxRibbonButton344.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton344.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton64.Caption = "Currency Code"
		Me.AdxRibbonButton64.Description = "Availability: All"
		Me.AdxRibbonButton64.Id = "adxRibbonButton_2db849d0b14444d4bfe98bdc27e5a312"
		Me.AdxRibbonButton64.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton64.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1801.Caption = "Current Year EPS Estimate"
		Me.AdxRibbonButton1801.Id = "adxRibbonButton_5747ceb759ba440585285b7589f1f0e3"
		Me.AdxRibbonButton1801.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1801.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1795.Caption = "Day Range"
		Me.AdxRibbonButton1795.Id = "adxRibbonButton_9a96f67ee1d54b78ac5702cd0c6fa216"
		Me.AdxRibbonButton1795.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1795.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton347.Caption = "Deliverable"
		Me.AdxRibbonButton347.Id = "adxRibbonButton_ee5e24296f0442dc983c9e7a43e0751d"
		Me.AdxRibbonButton347.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton347.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton65.Caption = "Description"
		Me.AdxRibbonButton65.Description = "Availability: All"
		Me.AdxRibbonButton65.Id = "adxRibbonButton_279afca27e67407ca3ca66e83278cada"
		Me.AdxRibbonButton65.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton65.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton66.Caption = "Dividend"
		Me.AdxRibbonButton66.Description = "Availability: All"
		Me.AdxRibbonButton66.Id = "adxRibbonButton_c3ef487d9e814417988703490f396df5"
		Me.AdxRibbonButton66.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton66.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1808.Caption = "Dividend Pay Date"
		Me.AdxRibbonButton1808.Id = "adxRibbonButton_78e20c327ef74260ac9b2328198dd0c3"
		Me.AdxRibbonButton1808.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1808.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton67.Caption = "Dividend Yield"
		Me.AdxRibbonButton67.Description = "Availability: All"
		Me.AdxRibbonButton67.Id = "adxRibbonButton_9d88379f59b04c24a35201ca1b8d9ed6"
		Me.AdxRibbonButton67.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton67.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton69.Caption = "EPS"
		Me.AdxRibbonButton69.Description = "Availability: All"
		Me.AdxRibbonButton69.Id = "adxRibbonButton_f6bacf0523824e96a65668f4797b4abe"
		Me.AdxRibbonButton69.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton69.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton70.Caption = "EPS Date/Time"
		Me.AdxRibbonButton70.Description = "Availability: All"
		Me.AdxRibbonButton70.Id = "adxRibbonButton_2438600af55243878df0d958cc4072fa"
		Me.AdxRibbonButton70.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton70.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton71.Caption = "EPS Diluted"
		Me.AdxRibbonButton71.Description = "Availability: All"
		Me.AdxRibbonButton71.Id = "adxRibbonButton_ed41a3e0727c4955acb8f45a004b7b47"
		Me.AdxRibbonButton71.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton71.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton72.Caption = "EPS Diluted Date/Time"
		Me.AdxRibbonButton72.Description = "Availability: All"
		Me.AdxRibbonButton72.Id = "adxRibbonButton_e26fb6a81046476c9ee9f181adc52c7a"
		Me.AdxRibbonButton72.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton72.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton73.Caption = "Exchange"
		Me.AdxRibbonButton73.Description = "Availability: All"
		Me.AdxRibbonButton73.Id = "adxRibbonButton_d290d966cad14735b01acb4de51378f8"
		Me.AdxRibbonButton73.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton73.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton74.Caption = "Expiration"
		Me.AdxRibbonButton74.Description = "Availability: Options"
		Me.AdxRibbonButton74.Id = "adxRibbonButton_7ebab8b5bdf44b11aaa8624fed8dbe92"
		Me.AdxRibbonButton74.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton74.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1809.Caption = "Ex-Dividend Date"
		Me.AdxRibbonButton1809.Id = "adxRibbonButton_abedd6aa7ddb4906a470b70ecfc153f2"
		Me.AdxRibbonButton1809.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1809.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton75.Caption = "High"
		Me.AdxRibbonButton75.Description = "Availability: All"
		Me.AdxRibbonButton75.Id = "adxRibbonButton_9be6ca329fe74ab2b328198e51b92c33"
		Me.AdxRibbonButton75.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton75.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton76.Caption = "Last"
		Me.AdxRibbonButton76.Description = "Availability: All"
		Me.AdxRibbonButton76.Id = "adxRibbonButton_bc580f930d8042929b3c05397fbedb9a"
		Me.AdxRibbonButton76.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton76.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton77.Caption = "Last (Outside of Market Hours)"
		Me.AdxRibbonButton77.Description = "Availability: All"
		Me.AdxRibbonButton77.Id = "adxRibbonButton_74e9dc651d5744b2ac3dcc1b0dd65c65"
		Me.AdxRibbonButton77.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton77.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton78.Caption = "Last Trade Condition"
		Me.AdxRibbonButton78.Description = "Availability: All"
		Me.AdxRibbonButton78.Id = "adxRibbonButton_ba806c0cae3c45b488b8dd179d30ccee"
		Me.AdxRibbonButton78.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton78.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton79.Caption = "Last Trade Date"
		Me.AdxRibbonButton79.Description = "Availability: All"
		Me.AdxRibbonButton79.Id = "adxRibbonButton_c0366d253a064d1b98f6aa1e0f162aa1"
		Me.AdxRibbonButton79.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton79.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton80.Caption = "Last Trade Date (Outside of Market Hours)"
		Me.AdxRibbonButton80.Description = "Availability: All"
		Me.AdxRibbonButton80.Id = "adxRibbonButton_5296d0b59415432da6571e4faf51748e"
		Me.AdxRibbonButton80.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton80.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton81.Caption = "Last Trade Direction"
		Me.AdxRibbonButton81.Description = "Availability: All"
		Me.AdxRibbonButton81.Id = "adxRibbonButton_21aeaf79a9e04d8091ab8cd81f2dde8f"
		Me.AdxRibbonButton81.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton81.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton82.Caption = "Last Trade Exchange"
		Me.AdxRibbonButton82.Description = "Availability: All"
		Me.AdxRibbonButton82.Id = "adxRibbonButton_8b8305bbed4c4c8cb39913216af11b90"
		Me.AdxRibbonButton82.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton82.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton83.Caption = "Last Trade Size"
		Me.AdxRibbonButton83.Description = "Availability: All"
		Me.AdxRibbonButton83.Id = "adxRibbonButton_fee78152e64045e08f2c54314b48a525"
		Me.AdxRibbonButton83.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton83.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton84.Caption = "Last Trade Time"
		Me.AdxRibbonButton84.Description = "Availability: All"
		Me.AdxRibbonButton84.Id = "adxRibbonButton_45cd30426e644f079d815a3692aba1b9"
		Me.AdxRibbonButton84.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton84.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton85.Caption = "Last Trade Time (Outside of Market Hours)"
		Me.AdxRibbonButton85.Description = "Availability: All"
		Me.AdxRibbonButton85.Id = "adxRibbonButton_4495b9e7b9fa46baaf6504027f2d6c1c"
		Me.AdxRibbonButton85.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton85.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton86.Caption = "Last Update Date"
		Me.AdxRibbonButton86.Description = "Availability: All"
		Me.AdxRibbonButton86.Id = "adxRibbonButton_1cd94e67f6f4495a91117c086161b5b9"
		Me.AdxRibbonButton86.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton86.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton87.Caption = "Limit Down Price"
		Me.AdxRibbonButton87.Description = "Availability: All"
		Me.AdxRibbonButton87.Id = "adxRibbonButton_08436feb33654c939f5068658b832e3b"
		Me.AdxRibbonButton87.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton87.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton88.Caption = "Limit Up Price"
		Me.AdxRibbonButton88.Description = "Availability: All"
		Me.AdxRibbonButton88.Id = "adxRibbonButton_7b5b400843ab4ec983dc885c4c017d9e"
		Me.AdxRibbonButton88.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton88.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton89.Caption = "Low"
		Me.AdxRibbonButton89.Description = "Availability: All"
		Me.AdxRibbonButton89.Id = "adxRibbonButton_0973e0aa87ad4e5ca604a8781764c760"
		Me.AdxRibbonButton89.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton89.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1803.Caption = "Next Quarter EPS Estimate"
		Me.AdxRibbonButton1803.Id = "adxRibbonButton_dc83de60d6c542558f08050983aaa866"
		Me.AdxRibbonButton1803.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1803.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1802.Caption = "Next Year EPS Estimate"
		Me.AdxRibbonButton1802.Id = "adxRibbonButton_1bd969cdb51f446fae83a479688f3d90"
		Me.AdxRibbonButton1802.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1802.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton90.Caption = "Market Cap"
		Me.AdxRibbonButton90.Description = "Availability: All"
		Me.AdxRibbonButton90.Id = "adxRibbonButton_13988e8c39e84a2ba44c9bccf555ef6e"
		Me.AdxRibbonButton90.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton90.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton537.Caption = "MTD Change"
		Me.AdxRibbonButton537.Id = "adxRibbonButton_19ce93a2a0404b2fbc0910f592d54fa8"
		Me.AdxRibbonButton537.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton537.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton536.Caption = "MTD Percent Change"
		Me.AdxRibbonButton536.Id = "adxRibbonButton_5b983be6ff57413c989954999ec28690"
		Me.AdxRibbonButton536.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton536.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton91.Caption = "Open"
		Me.AdxRibbonButton91.Description = "Availability: All"
		Me.AdxRibbonButton91.Id = "adxRibbonButton_690a5e87acac46cdae5014a4dd2f72b9"
		Me.AdxRibbonButton91.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton91.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton92.Caption = "Open Interest"
		Me.AdxRibbonButton92.Description = "Availability: All"
		Me.AdxRibbonButton92.Id = "adxRibbonButton_f002915ed939452faf2ca7b8b4579bbe"
		Me.AdxRibbonButton92.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton92.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1804.Caption = "PEG Ratio"
		Me.AdxRibbonButton1804.Id = "adxRibbonButton_0de67ccce6b3487981fe703efeec3f99"
		Me.AdxRibbonButton1804.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1804.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton93.Caption = "PE Ratio"
		Me.AdxRibbonButton93.Description = "Availability: All"
		Me.AdxRibbonButton93.Id = "adxRibbonButton_cbfc14bc743d4ef5944c67a847ac78d7"
		Me.AdxRibbonButton93.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton93.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton94.Caption = "Price to Book Ratio"
		Me.AdxRibbonButton94.Description = "Availability: All"
		Me.AdxRibbonButton94.Id = "adxRibbonButton_38fe0f1cf1b64225b0dbbc3341cc6c1b"
		Me.AdxRibbonButton94.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton94.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton95.Caption = "Security Type"
		Me.AdxRibbonButton95.Description = "Availability: All"
		Me.AdxRibbonButton95.Id = "adxRibbonButton_afccebb8fa4040009473b3277eb75bbc"
		Me.AdxRibbonButton95.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton95.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton96.Caption = "Settle"
		Me.AdxRibbonButton96.Description = "Availability: All"
		Me.AdxRibbonButton96.Id = "adxRibbonButton_5b097eb08d71457ca53f2b844de6d441"
		Me.AdxRibbonButton96.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton96.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton97.Caption = "Shares Outstanding"
		Me.AdxRibbonButton97.Description = "Availability: All"
		Me.AdxRibbonButton97.Id = "adxRibbonButton_a96e2192986042c5981015899790b148"
		Me.AdxRibbonButton97.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton97.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1807.Caption = "Short Ratio"
		Me.AdxRibbonButton1807.Id = "adxRibbonButton_14ac1a91af34440db78f04346870738c"
		Me.AdxRibbonButton1807.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1807.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton98.Caption = "Short Interest"
		Me.AdxRibbonButton98.Description = "Availability: All"
		Me.AdxRibbonButton98.Id = "adxRibbonButton_62399cdd96234588ab01933661ff575d"
		Me.AdxRibbonButton98.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton98.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton99.Caption = "Strike"
		Me.AdxRibbonButton99.Description = "Availability: All"
		Me.AdxRibbonButton99.Id = "adxRibbonButton_533fa34f46fc4a4fa98ce447baaa505e"
		Me.AdxRibbonButton99.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton99.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton100.Caption = "Volume"
		Me.AdxRibbonButton100.Description = "Availability: All"
		Me.AdxRibbonButton100.Id = "adxRibbonButton_ce700d38c51f4e3ba3a1a4a5e0bacb07"
		Me.AdxRibbonButton100.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton100.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1789.Caption = "VWAP"
		Me.AdxRibbonButton1789.Id = "adxRibbonButton_c88d80aefd5042c6810c88a92e5cff5f"
		Me.AdxRibbonButton1789.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1789.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton101.Caption = "Year High"
		Me.AdxRibbonButton101.Description = "Availability: All"
		Me.AdxRibbonButton101.Id = "adxRibbonButton_83233c361bfd4e96929f41682b4814cc"
		Me.AdxRibbonButton101.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton101.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton102.Caption = "Year High Date/Time"
		Me.AdxRibbonButton102.Description = "Availability: All"
		Me.AdxRibbonButton102.Id = "adxRibbonButton_98e5bd6f971548c8b637f882566a9343"
		Me.AdxRibbonButton102.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton102.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1797.Caption = "Dollar Change from 52 Week High"
		Me.AdxRibbonButton1797.Id = "adxRibbonButton_03e2cf57f79340eea731c8042417e1e0"
		Me.AdxRibbonButton1797.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1797.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1799.Caption = "Percent Change from 52 Week High"
		Me.AdxRibbonButton1799.Id = "adxRibbonButton_e7e99bb4652e42a7a1cb2e692485df11"
		Me.AdxRibbonButton1799.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1799.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton103.Caption = "Year Low"
		Me.AdxRibbonButton103.Description = "Availability: All"
		Me.AdxRibbonButton103.Id = "adxRibbonButton_166fba8d363b4230a04a846c20a6ffd2"
		Me.AdxRibbonButton103.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton103.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton104.Caption = "Year Low Date/Time"
		Me.AdxRibbonButton104.Description = "Availability: All"
		Me.AdxRibbonButton104.Id = "adxRibbonButton_01a722bd1528486296dda6e39717421b"
		Me.AdxRibbonButton104.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton104.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton461.Caption = "YTD Change"
		Me.AdxRibbonButton461.Id = "adxRibbonButton_6f665bf2c9b34916b0c3a6585c9eafed"
		Me.AdxRibbonButton461.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton461.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton535.Caption = "YTD Percent Change"
		Me.AdxRibbonButton535.Id = "adxRibbonButton_a4afd25c83104d4dacf4b0dcc71b7e6a"
		Me.AdxRibbonButton535.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton535.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1796.Caption = "Dollar Change from 52 Week Low"
		Me.AdxRibbonButton1796.Id = "adxRibbonButton_260b29fe5d0a44c69be509cea6aa4aee"
		Me.AdxRibbonButton1796.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1796.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1798.Caption = "Percent Change from 52 Week Low"
		Me.AdxRibbonButton1798.Id = "adxRibbonButton_12b29cc82588480fa20a90679f617025"
		Me.AdxRibbonButton1798.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1798.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1805.Caption = "Price to EPS Estimate (Current Year)"
		Me.AdxRibbonButton1805.Id = "adxRibbonButton_9f9a387e63c04d1aaa195f8a92826f81"
		Me.AdxRibbonButton1805.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1805.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1806.Caption = "Price to EPS Estimate (Next Year)"
		Me.AdxRibbonButton1806.Id = "adxRibbonButton_060d189a1e0a454bbedccbac55443442"
		Me.AdxRibbonButton1806.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1806.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonMenu10.Caption = "Financials and Fundamentals"
		Me.AdxRibbonMenu10.Controls.Add(Me.AdxRibbonMenu13)
		Me.AdxRibbonMenu10.Controls.Add(Me.AdxRibbonMenu14)
		Me.AdxRibbonMenu10.Controls.Add(Me.AdxRibbonMenu15)
		Me.AdxRibbonMenu10.Controls.Add(Me.AdxRibbonMenu118)
		Me.AdxRibbonMenu10.Controls.Add(Me.AdxRibbonMenu18)
		Me.AdxRibbonMenu10.Id = "adxRibbonMenu_4ea6d03c84254865ac0279b8e19a9c58"
		Me.AdxRibbonMenu10.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonMenu10.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonMenu13.Caption = "Income Statement"
		Me.AdxRibbonMenu13.Controls.Add(Me.AdxRibbonMenu16)
		Me.AdxRibbonMenu13.Controls.Add(Me.AdxRibbonMenu17)
		Me.AdxRibbonMenu13.Id = "adxRibbonMenu_f762642d155f4dd2adc29477d89a6293"
		Me.AdxRibbonMenu13.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonMenu13.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonMenu16.Caption = "Latest Income Statement"
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton214)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton215)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton216)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton217)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton218)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton219)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton220)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton221)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton222)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton223)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton224)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton225)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton226)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton227)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton228)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton229)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton230)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton231)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton232)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton233)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton234)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton235)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton236)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton237)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton238)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton239)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton240)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton241)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton242)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton243)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton244)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton245)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton246)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton247)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton248)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton249)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton250)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton251)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton252)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton253)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton254)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton255)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton1800)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton256)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton257)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton258)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton259)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton260)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton261)
		Me.AdxRibbonMenu16.Controls.Add(Me.AdxRibbonButton262)
		Me.AdxRibbonMenu16.Id = "adxRibbonMenu_22c1780667544cdd98a0423e5550c0bc"
		Me.AdxRibbonMenu16.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonMenu16.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton214.Caption = "Consolidate Net Income"
		Me.AdxRibbonButton214.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton214.Id = "adxRibbonButton_0a43787778da42249257ff41013d7e1a"
		Me.AdxRibbonButton214.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton214.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton215.Caption = "Cost of Goods Sold (COGS) including Depreciation and Amortization"
		Me.AdxRibbonButton215.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton215.Id = "adxRibbonButton_179cd00aa05c43489c5b42f58855c975"
		Me.AdxRibbonButton215.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton215.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton216.Caption = "Earnings Per Share - Security Level"
		Me.AdxRibbonButton216.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton216.Id = "adxRibbonButton_487948e7f4ee4744b10b3415c6f07aab"
		Me.AdxRibbonButton216.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton216.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton217.Caption = "EBIT (Operating Income)"
		Me.AdxRibbonButton217.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton217.Id = "adxRibbonButton_6d8670a70ecf4553856f384d0ef27e10"
		Me.AdxRibbonButton217.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton217.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton218.Caption = "EBIT Margin"
		Me.AdxRibbonButton218.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton218.Id = "adxRibbonButton_21a247d42eda48e6961b8dcb6733e806"
		Me.AdxRibbonButton218.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton218.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton219.Caption = "EBIT Per Share"
		Me.AdxRibbonButton219.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton219.Id = "adxRibbonButton_57a5ca2e6d83472c8edcfd68a7a582a6"
		Me.AdxRibbonButton219.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton219.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton220.Caption = "EBITDA"
		Me.AdxRibbonButton220.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton220.Id = "adxRibbonButton_ca3ba662081d44cdbf41a76d64cf944e"
		Me.AdxRibbonButton220.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton220.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton221.Caption = "EBITDA (From Cash Flow)"
		Me.AdxRibbonButton221.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton221.Id = "adxRibbonButton_5fa452cbb7494ecb855c487ee0617761"
		Me.AdxRibbonButton221.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton221.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton222.Caption = "EBITDA Margin"
		Me.AdxRibbonButton222.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton222.Id = "adxRibbonButton_ff242e3547b94520a8f8e06ae4ecce6c"
		Me.AdxRibbonButton222.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton222.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton223.Caption = "EPS - Basic - Before Extraordinaries"
		Me.AdxRibbonButton223.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton223.Id = "adxRibbonButton_bdaeabc0f905469fbfcca6ad4477dfdd"
		Me.AdxRibbonButton223.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton223.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton224.Caption = "EPS (Diluted)"
		Me.AdxRibbonButton224.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton224.Id = "adxRibbonButton_ed03fc98e2bf4671b0878ba1d2835bb3"
		Me.AdxRibbonButton224.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton224.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton225.Caption = "EPS (Recurring)"
		Me.AdxRibbonButton225.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton225.Id = "adxRibbonButton_84397b34190446c58cbecd4c72c7ee62"
		Me.AdxRibbonButton225.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton225.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton226.Caption = "EPS From Continuing Operations"
		Me.AdxRibbonButton226.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton226.Id = "adxRibbonButton_9a36b5e0d3ec44e0a2b4f1232fc64a9d"
		Me.AdxRibbonButton226.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton226.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton227.Caption = "Equity in Earnings of Affiliates Income"
		Me.AdxRibbonButton227.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton227.Id = "adxRibbonButton_88a489cd877941ddaec6afa00f695f5f"
		Me.AdxRibbonButton227.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton227.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton228.Caption = "Foreign Currency Adjustment (Net)"
		Me.AdxRibbonButton228.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton228.Id = "adxRibbonButton_82cf5765be8247cfa4052af694e86684"
		Me.AdxRibbonButton228.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton228.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton229.Caption = "Gross Income"
		Me.AdxRibbonButton229.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton229.Id = "adxRibbonButton_f9e22605b42e4168b83d65b1c8c817d5"
		Me.AdxRibbonButton229.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton229.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton230.Caption = "Gross Income Margin"
		Me.AdxRibbonButton230.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton230.Id = "adxRibbonButton_119b60ece74c4367bef16a91094f1155"
		Me.AdxRibbonButton230.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton230.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton231.Caption = "Income Taxes"
		Me.AdxRibbonButton231.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton231.Id = "adxRibbonButton_0806ed6edb21490b8b6c959e1d865e54"
		Me.AdxRibbonButton231.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton231.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton232.Caption = "Interest Expense"
		Me.AdxRibbonButton232.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton232.Id = "adxRibbonButton_80163eea4ebd47cab4ae4c248f24d476"
		Me.AdxRibbonButton232.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton232.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton233.Caption = "Interest Income"
		Me.AdxRibbonButton233.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton233.Id = "adxRibbonButton_55969c175e0f4a2d9d4032c96e5229f7"
		Me.AdxRibbonButton233.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton233.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton234.Caption = "Minority Interest Expense"
		Me.AdxRibbonButton234.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton234.Id = "adxRibbonButton_90a43bde52a447ba8851aa55c10983c2"
		Me.AdxRibbonButton234.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton234.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton235.Caption = "Net Income - After Extraordinary Items"
		Me.AdxRibbonButton235.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton235.Id = "adxRibbonButton_172ddf2a63d342779c750846fb61efe8"
		Me.AdxRibbonButton235.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton235.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton236.Caption = "Net Income (Starting Line)"
		Me.AdxRibbonButton236.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton236.Id = "adxRibbonButton_a2e8fa0d08c7422a91ec53c1c55b3511"
		Me.AdxRibbonButton236.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton236.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton237.Caption = "Net Income Available to Common"
		Me.AdxRibbonButton237.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton237.Id = "adxRibbonButton_7f3ae1db7507463885a4846f2c27e405"
		Me.AdxRibbonButton237.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton237.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton238.Caption = "Net Income From Continuing Operations"
		Me.AdxRibbonButton238.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton238.Id = "adxRibbonButton_5de55b5047f34eb6942dbad16f963918"
		Me.AdxRibbonButton238.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton238.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton239.Caption = "Net Income From Total Operations"
		Me.AdxRibbonButton239.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton239.Id = "adxRibbonButton_fddd2a74e237486db557edc64e962db2"
		Me.AdxRibbonButton239.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton239.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton240.Caption = "Net Interest Income After Loan Loss Provision"
		Me.AdxRibbonButton240.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton240.Id = "adxRibbonButton_f4b212cc333d4c78aaaa1ad5782baca3"
		Me.AdxRibbonButton240.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton240.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton241.Caption = "Non - operating Expense"
		Me.AdxRibbonButton241.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton241.Id = "adxRibbonButton_6806e7e23e424fd2b38905632852e440"
		Me.AdxRibbonButton241.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton241.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton242.Caption = "Non-Interest Expense"
		Me.AdxRibbonButton242.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton242.Id = "adxRibbonButton_e0cde512429d4bc8a9fd9854282050e1"
		Me.AdxRibbonButton242.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton242.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton243.Caption = "Non-Interest Income - Banks"
		Me.AdxRibbonButton243.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton243.Id = "adxRibbonButton_de99949e1fbc40ef9e09ad566929784b"
		Me.AdxRibbonButton243.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton243.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton244.Caption = "Non-Operating Income (Expense)"
		Me.AdxRibbonButton244.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton244.Id = "adxRibbonButton_d2f67dff18804a4299fa49a5502cf16f"
		Me.AdxRibbonButton244.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton244.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton245.Caption = "Operating Income"
		Me.AdxRibbonButton245.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton245.Id = "adxRibbonButton_a7c7c171124c43578a141113a70b2bd0"
		Me.AdxRibbonButton245.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton245.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton246.Caption = "Operating Income"
		Me.AdxRibbonButton246.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton246.Id = "adxRibbonButton_00b5967209c5413e895496591b93c7bd"
		Me.AdxRibbonButton246.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton246.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton247.Caption = "Operating Income before Interest Expense"
		Me.AdxRibbonButton247.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton247.Id = "adxRibbonButton_e65b8103ac624610885d11d9fc9da243"
		Me.AdxRibbonButton247.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton247.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton248.Caption = "Operating Lease Expense"
		Me.AdxRibbonButton248.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton248.Id = "adxRibbonButton_a5ac7ac5e5a84ff7ab6d019429a55623"
		Me.AdxRibbonButton248.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton248.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton249.Caption = "Operating Margin"
		Me.AdxRibbonButton249.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton249.Id = "adxRibbonButton_3d6837f252f04f939ea499bfb53f543b"
		Me.AdxRibbonButton249.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton249.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton250.Caption = "Ordinary Income"
		Me.AdxRibbonButton250.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton250.Id = "adxRibbonButton_8d6e7dd0ee4b44ea912811d625626d3b"
		Me.AdxRibbonButton250.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton250.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton251.Caption = "Other After Tax Adjustments"
		Me.AdxRibbonButton251.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton251.Id = "adxRibbonButton_af643a82c6c34b888809d570898e307c"
		Me.AdxRibbonButton251.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton251.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton252.Caption = "Other Operating Expense"
		Me.AdxRibbonButton252.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton252.Id = "adxRibbonButton_3d48d86477924a14bf14bdc15f1c6594"
		Me.AdxRibbonButton252.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton252.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton253.Caption = "Preferred Dividends"
		Me.AdxRibbonButton253.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton253.Id = "adxRibbonButton_245de3fe11d54abdb101a66b5ae09a35"
		Me.AdxRibbonButton253.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton253.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton254.Caption = "Selling General and Administrative Expenses SG& A And Other"
		Me.AdxRibbonButton254.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton254.Id = "adxRibbonButton_2a5f3d29b52943d8ac8b8d3d0976bbed"
		Me.AdxRibbonButton254.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton254.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton255.Caption = "SG& A Excluding Other"
		Me.AdxRibbonButton255.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton255.Id = "adxRibbonButton_d403e7662eb745da8043aac2a120b087"
		Me.AdxRibbonButton255.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton255.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton1800.Caption = "Revenue"
		Me.AdxRibbonButton1800.Id = "adxRibbonButton_04f0a21313e3442a97768afe0043bb2c"
		Me.AdxRibbonButton1800.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton1800.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton256.Caption = "Pretax Income"
		Me.AdxRibbonButton256.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton256.Id = "adxRibbonButton_74dd3f045e98408ea58c356523fce759"
		Me.AdxRibbonButton256.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton256.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton257.Caption = "Stock Option Compensation Expense"
		Me.AdxRibbonButton257.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton257.Id = "adxRibbonButton_37bd64adfc9c4787afbc8f04edd8f615"
		Me.AdxRibbonButton257.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton257.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton258.Caption = "Total Expenses"
		Me.AdxRibbonButton258.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton258.Id = "adxRibbonButton_4c0f5e09bae048f4924e60e0814d692a"
		Me.AdxRibbonButton258.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton258.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton259.Caption = "Total Interest Expense - Banks"
		Me.AdxRibbonButton259.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton259.Id = "adxRibbonButton_fb95fa16205a4ea4aae5070c0cc958e1"
		Me.AdxRibbonButton259.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton259.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton260.Caption = "Total Operating Expenses"
		Me.AdxRibbonButton260.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton260.Id = "adxRibbonButton_0008f5ea41af4cd2b704f349d7982b97"
		Me.AdxRibbonButton260.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton260.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton261.Caption = "Total Sales (or Revenue)"
		Me.AdxRibbonButton261.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton261.Id = "adxRibbonButton_6a44f50052e34859bbd2c0e6c5cdaea6"
		Me.AdxRibbonButton261.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton261.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton262.Caption = "Unusual Expense"
		Me.AdxRibbonButton262.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton262.Id = "adxRibbonButton_baf0e845ebcc454cba8437f4151b51dd"
		Me.AdxRibbonButton262.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonButton262.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonMenu17.Caption = "Income Statement Statistics"
		Me.AdxRibbonMenu17.Controls.Add(Me.AdxRibbonButton263)
		Me.AdxRibbonMenu17.Controls.Add(Me.AdxRibbonButton264)
		Me.AdxRibbonMenu17.Controls.Add(Me.AdxRibbonButton265)
		Me.AdxRibbonMenu17.Controls.Add(Me.AdxRibbonButton266)
		Me.AdxRibbonMenu17.Controls.Add(Me.AdxRibbonButton267)
		Me.AdxRibbonMenu17.Controls.Add(Me.AdxRibbonButton268)
		Me.AdxRibbonMenu17.Id = "adxRibbonMenu_44759801df5549c8ba4325a70c8a7fcf"
		Me.AdxRibbonMenu17.ImageTransparentColor = System.Drawing.Color.Transparent
		Me.AdxRibbonMenu17.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
		Me.AdxRibbonButton263.Caption = "Current Revenue Per Employee"
		Me.AdxRibbonButton263.Description = "Availability: US and Intl Equity"
		Me.AdxRibbonButton263.Id = "adxRibbonButton_3dbc4bf662ec4216b31e89564b4e47c3"
  End Sub

End Class
