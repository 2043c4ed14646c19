Imports AddinExpress.MSO
Partial Public Class AddinModule
    Inherits ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.AdxRibbonButton643.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton644.Caption = "5 Year High PERatio"
        Me.AdxRibbonButton644.Id = "adxRibbonButton_5a7cfb7b09c24af4ab8208b9fb2f078c"
        Me.AdxRibbonButton644.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton644.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton645.Caption = "5 Year Low PERatio"
        Me.AdxRibbonButton645.Id = "adxRibbonButton_8a858efb03514ea5982175e16a5e75c8"
        Me.AdxRibbonButton645.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton645.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton646.Caption = "Auditors Opinion"
        Me.AdxRibbonButton646.Id = "adxRibbonButton_8d46472d8540405086d23e9323c563f2"
        Me.AdxRibbonButton646.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton646.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton647.Caption = "Cash & Equivalents - Generic"
        Me.AdxRibbonButton647.Id = "adxRibbonButton_347b9f32c0514e92b4c6b12e0560d02d"
        Me.AdxRibbonButton647.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton647.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton648.Caption = "Cash Flow Per Share"
        Me.AdxRibbonButton648.Id = "adxRibbonButton_878f93d40e7e44908ef3440e56618576"
        Me.AdxRibbonButton648.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton648.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton649.Caption = "Cash Per Share"
        Me.AdxRibbonButton649.Id = "adxRibbonButton_f1d1f126eecd47a989574a154fec2a55"
        Me.AdxRibbonButton649.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton649.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton650.Caption = "Common Shares Used to Calculate EPS - Fully Diluted"
        Me.AdxRibbonButton650.Id = "adxRibbonButton_74519950b2a44588960be9a6aac7475d"
        Me.AdxRibbonButton650.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton650.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton651.Caption = "Current Ratio"
        Me.AdxRibbonButton651.Id = "adxRibbonButton_349ac944ffb14b6bbf4f8b2a66ddb2c9"
        Me.AdxRibbonButton651.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton651.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton652.Caption = "Current Revenue Per Employee"
        Me.AdxRibbonButton652.Id = "adxRibbonButton_4063a1b5be3942b5843d4375851edcf2"
        Me.AdxRibbonButton652.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton652.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton653.Caption = "Payout Ratio"
        Me.AdxRibbonButton653.Id = "adxRibbonButton_284943c06095434fb5fb5f31109dba6d"
        Me.AdxRibbonButton653.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton653.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton654.Caption = "Dividend Rate"
        Me.AdxRibbonButton654.Id = "adxRibbonButton_69f3aa75c0a045669a8b4ee1838cf634"
        Me.AdxRibbonButton654.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton654.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton655.Caption = "Earnings Growth"
        Me.AdxRibbonButton655.Id = "adxRibbonButton_6e069fc78ab14c97a9ea5f197f7d5ac0"
        Me.AdxRibbonButton655.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton655.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton656.Caption = "EBITDA Margin"
        Me.AdxRibbonButton656.Id = "adxRibbonButton_ac15c9bf2eba432391ef07e31f656108"
        Me.AdxRibbonButton656.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton656.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton657.Caption = "EBIT Margin"
        Me.AdxRibbonButton657.Id = "adxRibbonButton_12ceb85be01743e0b769f9a87c64bcdc"
        Me.AdxRibbonButton657.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton657.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton658.Caption = "EBIT (Operating Income)"
        Me.AdxRibbonButton658.Id = "adxRibbonButton_d3eeeaee3f3040e19586c007199c8d5b"
        Me.AdxRibbonButton658.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton658.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton659.Caption = "EBIT Per Share"
        Me.AdxRibbonButton659.Id = "adxRibbonButton_0c2d93a814fd4e8eaa8d563556e9f824"
        Me.AdxRibbonButton659.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton659.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton660.Caption = "Earnings Per Share - Fiscal Period"
        Me.AdxRibbonButton660.Id = "adxRibbonButton_9244d784f7bc4d668fe17dc9ca87697b"
        Me.AdxRibbonButton660.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton660.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton661.Caption = "EPS - Basic - Before Extraordinaries"
        Me.AdxRibbonButton661.Id = "adxRibbonButton_9432ec2e88fd4de7917fba573bf819b1"
        Me.AdxRibbonButton661.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton661.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton662.Caption = "Float"
        Me.AdxRibbonButton662.Id = "adxRibbonButton_404975b1faae4737a9a6fcf98654dc29"
        Me.AdxRibbonButton662.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton662.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton663.Caption = "Float As Percent Of Shares Outstanding"
        Me.AdxRibbonButton663.Id = "adxRibbonButton_19b83064dc65478597cbfefd57a7f7d2"
        Me.AdxRibbonButton663.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton663.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton664.Caption = "Free Cash Flow Per Share (Diluted)"
        Me.AdxRibbonButton664.Id = "adxRibbonButton_74138da0f7134a39a41a62b8533fb380"
        Me.AdxRibbonButton664.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton664.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton665.Caption = "Long Term Debt"
        Me.AdxRibbonButton665.Id = "adxRibbonButton_c4e09ab096fe4725ba1cb365ff4147b1"
        Me.AdxRibbonButton665.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton665.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton666.Caption = "Long Term Debt To Equity Ratio"
        Me.AdxRibbonButton666.Id = "adxRibbonButton_3d21c4fcba67464d873ab9a09fbfd836"
        Me.AdxRibbonButton666.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton666.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton667.Caption = "Long Term Debt To Total Capital"
        Me.AdxRibbonButton667.Id = "adxRibbonButton_ca93b54f7e9c4d98b177bbf604e51a71"
        Me.AdxRibbonButton667.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton667.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton668.Caption = "Price to Earnings Growth Ratio"
        Me.AdxRibbonButton668.Id = "adxRibbonButton_12baa401fed14eb1a5bfc92baf1d14af"
        Me.AdxRibbonButton668.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton668.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton669.Caption = "PE Ratio"
        Me.AdxRibbonButton669.Id = "adxRibbonButton_8c6e2f79121440b99e206c6aee8aa368"
        Me.AdxRibbonButton669.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton669.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton670.Caption = "PE Ratio - Fiscal"
        Me.AdxRibbonButton670.Id = "adxRibbonButton_b69e5a56a4a447b59b7060698a6984b2"
        Me.AdxRibbonButton670.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton670.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton671.Caption = "Percent Of Shares Outstanding Held By Insiders"
        Me.AdxRibbonButton671.Id = "adxRibbonButton_5d8d1035ac384f5ca717cb78a0668709"
        Me.AdxRibbonButton671.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton671.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton672.Caption = "Pre Tax Interest Coverage Ratio"
        Me.AdxRibbonButton672.Id = "adxRibbonButton_1f5f355fcbfa424d9dfdee8fbe75aeab"
        Me.AdxRibbonButton672.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton672.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton673.Caption = "Price To Book - Fiscal"
        Me.AdxRibbonButton673.Id = "adxRibbonButton_e23b0418ba2f4866a33dd8f42a5aea54"
        Me.AdxRibbonButton673.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton673.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton674.Caption = "Price To Cash Flow"
        Me.AdxRibbonButton674.Id = "adxRibbonButton_e807d434442a41ab85368dc5adf4447c"
        Me.AdxRibbonButton674.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton674.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton675.Caption = "Price To Free Cash Flow"
        Me.AdxRibbonButton675.Id = "adxRibbonButton_372c7925d7da45dca5e23b2c38fff7a0"
        Me.AdxRibbonButton675.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton675.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton676.Caption = "Price To Sales - Fiscal"
        Me.AdxRibbonButton676.Id = "adxRibbonButton_958e7925000744c19b8b84da4f2c79f5"
        Me.AdxRibbonButton676.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton676.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton677.Caption = "Price To Tangible Book - Fiscal"
        Me.AdxRibbonButton677.Id = "adxRibbonButton_5cc895ea84d7429398e9f3dd1582f6a5"
        Me.AdxRibbonButton677.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton677.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton678.Caption = "Price To Tangible Book"
        Me.AdxRibbonButton678.Id = "adxRibbonButton_24731f284229497487e14f71f3d45b27"
        Me.AdxRibbonButton678.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton678.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton679.Caption = "Quick Ratio"
        Me.AdxRibbonButton679.Id = "adxRibbonButton_c0e2079bca23446798f8a1a17e3e94db"
        Me.AdxRibbonButton679.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton679.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton680.Caption = "Return On Assets"
        Me.AdxRibbonButton680.Id = "adxRibbonButton_0dbc18b45fc14ceea3d113191349bae1"
        Me.AdxRibbonButton680.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton680.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton681.Caption = "Return On Average Total Equity"
        Me.AdxRibbonButton681.Id = "adxRibbonButton_8809dde48ea340fcb95b06ae44dc16f4"
        Me.AdxRibbonButton681.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton681.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton682.Caption = "Return On Common Equity"
        Me.AdxRibbonButton682.Id = "adxRibbonButton_ca7188d7aa00488295ba239f1dc00303"
        Me.AdxRibbonButton682.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton682.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton683.Caption = "Revenue Per Share"
        Me.AdxRibbonButton683.Id = "adxRibbonButton_70c5ffc66a7242a7b9fd2749d3da3873"
        Me.AdxRibbonButton683.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton683.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton684.Caption = "Total Sales (or Revenue)"
        Me.AdxRibbonButton684.Id = "adxRibbonButton_1eaa9c37f35b49c0b2f9b0dcd4111524"
        Me.AdxRibbonButton684.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton684.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton839.Caption = "Security is Primary Issue"
        Me.AdxRibbonButton839.Id = "adxRibbonButton_af63f37c05b847ec88e33996a05e650c"
        Me.AdxRibbonButton839.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton839.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton840.Caption = "Shares - Number Of Closely Held"
        Me.AdxRibbonButton840.Id = "adxRibbonButton_75af04ef24ab4b3592f730865aedea99"
        Me.AdxRibbonButton840.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton840.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton841.Caption = "Shares Outstanding"
        Me.AdxRibbonButton841.Id = "adxRibbonButton_1f6a58c4c3a542d6b6c4f0ad11f05e0c"
        Me.AdxRibbonButton841.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton841.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton842.Caption = "Tangible Book Value Per Share"
        Me.AdxRibbonButton842.Id = "adxRibbonButton_d3cad43b20564ec09645795d06a2ee13"
        Me.AdxRibbonButton842.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton842.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton843.Caption = "Total Cash"
        Me.AdxRibbonButton843.Id = "adxRibbonButton_a5f87a3475fc48798db219dfc82f6ede"
        Me.AdxRibbonButton843.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton843.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton844.Caption = "Weekly Volume As Percent Of Shares Outstanding"
        Me.AdxRibbonButton844.Id = "adxRibbonButton_09e1bd7df79d4cfd98a6357e9dd0bfae"
        Me.AdxRibbonButton844.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton844.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton845.Caption = "Working Capital Per Share"
        Me.AdxRibbonButton845.Id = "adxRibbonButton_62fdc4eed52b404da4e6cf10ab095b47"
        Me.AdxRibbonButton845.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton845.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton846.Caption = "3 Year Annual Capital Spending Growth Rate"
        Me.AdxRibbonButton846.Id = "adxRibbonButton_49b2cab6dce442738ab927011a2ceb2a"
        Me.AdxRibbonButton846.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton846.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton847.Caption = "3 Year Annual Income Growth Rate"
        Me.AdxRibbonButton847.Id = "adxRibbonButton_1a13cc94e6194446b32a8ff8aad3d782"
        Me.AdxRibbonButton847.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton847.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton848.Caption = "3 Year Annual R&D Growth Rate"
        Me.AdxRibbonButton848.Id = "adxRibbonButton_e8b9b9e88d28466a9526757643d208d7"
        Me.AdxRibbonButton848.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton848.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton849.Caption = "5 Year Annual Capital Spending Growth Rate"
        Me.AdxRibbonButton849.Id = "adxRibbonButton_89766ebb705241bc929d512f00a7751d"
        Me.AdxRibbonButton849.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton849.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton850.Caption = "5 Year Annual R&D Growth Rate"
        Me.AdxRibbonButton850.Id = "adxRibbonButton_24581032dbcc421d9d5a7f725e1c2b81"
        Me.AdxRibbonButton850.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton850.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton851.Caption = "5 Year Average Debt Equity Ratio"
        Me.AdxRibbonButton851.Id = "adxRibbonButton_38bfa33340504045865c23e2d4a958ac"
        Me.AdxRibbonButton851.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton851.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton852.Caption = "5 Year Average Pre Tax Profit Margin"
        Me.AdxRibbonButton852.Id = "adxRibbonButton_64f5910a12d14b8aa8f33852124f027c"
        Me.AdxRibbonButton852.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton852.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton853.Caption = "5 Year Average R&D As Percent Of Sales"
        Me.AdxRibbonButton853.Id = "adxRibbonButton_7d9c9f110ad24d14ae176de90189b1fb"
        Me.AdxRibbonButton853.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton853.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton854.Caption = "5 Year Average R&D As Percent Of Sales"
        Me.AdxRibbonButton854.Id = "adxRibbonButton_87b48b5e33084da1995bb6a8fa6c72d8"
        Me.AdxRibbonButton854.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton854.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton855.Caption = "5 Year Average Return On Equity"
        Me.AdxRibbonButton855.Id = "adxRibbonButton_7430a6477a634b77bd910aaed6d0d5c6"
        Me.AdxRibbonButton855.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton855.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton856.Caption = "5 Year Average SG&A As Percent Of Sales"
        Me.AdxRibbonButton856.Id = "adxRibbonButton_562ad45963094cf8b4bcd3cf9ff3911d"
        Me.AdxRibbonButton856.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton856.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton857.Caption = "5 Year Average Total Debt Equity Ratio"
        Me.AdxRibbonButton857.Id = "adxRibbonButton_88e24a99c437447faa4fbfeef76bff4f"
        Me.AdxRibbonButton857.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton857.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu103.Caption = "Other"
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton858)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton859)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton860)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton861)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton862)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton863)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton864)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton865)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton866)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton867)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton868)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton869)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton870)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton871)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton872)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton873)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton874)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton875)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton876)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton877)
        Me.AdxRibbonMenu103.Controls.Add(Me.AdxRibbonButton878)
        Me.AdxRibbonMenu103.Id = "adxRibbonMenu_85eaaa7f20924a389ac516fd6c58729d"
        Me.AdxRibbonMenu103.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu103.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton858.Caption = "Accrued Expenses"
        Me.AdxRibbonButton858.Id = "adxRibbonButton_943207fde72649e7ac344ad4d806c630"
        Me.AdxRibbonButton858.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton858.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton859.Caption = "Accumulated Other Compensation Income - Other Adjustments"
        Me.AdxRibbonButton859.Id = "adxRibbonButton_9cecc72205d34b3d8c00691908fc06d1"
        Me.AdxRibbonButton859.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton859.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton860.Caption = "Asset Turnover"
        Me.AdxRibbonButton860.Id = "adxRibbonButton_2f0a08a273ae40dc83d56c2989b1ff55"
        Me.AdxRibbonButton860.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton860.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton861.Caption = "Deferred Taxes"
        Me.AdxRibbonButton861.Id = "adxRibbonButton_304a290c2bd24e1d98e71bc5d0aba5f8"
        Me.AdxRibbonButton861.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton861.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton862.Caption = "EBITDA (From Cash Flow)"
        Me.AdxRibbonButton862.Id = "adxRibbonButton_6200369cb51f476fa9a1a6e483969582"
        Me.AdxRibbonButton862.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton862.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton863.Caption = "EPS From Continuing Operations"
        Me.AdxRibbonButton863.Id = "adxRibbonButton_17e2df24f48d4eb39468fc3daf50a7b0"
        Me.AdxRibbonButton863.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton863.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton864.Caption = "Extraordinary Gains or Losses from Sale of Asset"
        Me.AdxRibbonButton864.Id = "adxRibbonButton_d01c1ffc153c4e33a2992d95e7e17910"
        Me.AdxRibbonButton864.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton864.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton865.Caption = "Extraordinary Items (Including Accounting Change)"
        Me.AdxRibbonButton865.Id = "adxRibbonButton_5c59424f890241f2bd3cce80c0d14761"
        Me.AdxRibbonButton865.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton865.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton866.Caption = "Investments and Long-Term Receivables"
        Me.AdxRibbonButton866.Id = "adxRibbonButton_84342af5d95d45f299d91fa01d061841"
        Me.AdxRibbonButton866.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton866.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton867.Caption = "Leverage Ratio"
        Me.AdxRibbonButton867.Id = "adxRibbonButton_f5c1d7fe16e44a77ae47fb3e95e0a2d9"
        Me.AdxRibbonButton867.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton867.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton868.Caption = "Net Income - After Extraordinary Items"
        Me.AdxRibbonButton868.Id = "adxRibbonButton_c69aa51672e1431eb1763f7b3a42d069"
        Me.AdxRibbonButton868.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton868.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton869.Caption = "Net Income From Total Operations"
        Me.AdxRibbonButton869.Id = "adxRibbonButton_b26b49788ee142b4b5e1b59d1ef21788"
        Me.AdxRibbonButton869.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton869.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton870.Caption = "Non - Operating Expense"
        Me.AdxRibbonButton870.Id = "adxRibbonButton_c08ae8b3cea84ecbaf5dc40d376cbaf5"
        Me.AdxRibbonButton870.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton870.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton871.Caption = "Operating Margin"
        Me.AdxRibbonButton871.Id = "adxRibbonButton_7ea2af1cd00b478dac49a98071df7805"
        Me.AdxRibbonButton871.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton871.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton872.Caption = "Pre Tax Profit Margin"
        Me.AdxRibbonButton872.Id = "adxRibbonButton_1a580d2b97c4483f9b45058b56de6800"
        Me.AdxRibbonButton872.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton872.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton873.Caption = "Research and Development As Percent Of Sales"
        Me.AdxRibbonButton873.Id = "adxRibbonButton_229fc82b3eea42ce9623c9519af60144"
        Me.AdxRibbonButton873.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton873.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton874.Caption = "Receivables Per Day Sales"
        Me.AdxRibbonButton874.Id = "adxRibbonButton_888506a83b444a7ca6d27b2c595c5223"
        Me.AdxRibbonButton874.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton874.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton875.Caption = "Receivables Turnover"
        Me.AdxRibbonButton875.Id = "adxRibbonButton_3ba4a5974ddf4e4bb821a6a140ec34ef"
        Me.AdxRibbonButton875.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton875.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton876.Caption = "Total Debt To Equity Ratio"
        Me.AdxRibbonButton876.Id = "adxRibbonButton_9decec0bb00f4e95a884b1e380ff6dd7"
        Me.AdxRibbonButton876.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton876.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton877.Caption = "Invested Capital - Total"
        Me.AdxRibbonButton877.Id = "adxRibbonButton_ae8d156edcbb41e59174527dea1e28ae"
        Me.AdxRibbonButton877.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton877.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton878.Caption = "Total Operating Expenses"
        Me.AdxRibbonButton878.Id = "adxRibbonButton_20ddb9ca33fe4ef3a374710994febd8e"
        Me.AdxRibbonButton878.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton878.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu92.Caption = "Corporate Actions"
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1003)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1004)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1005)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1006)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1007)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1008)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1009)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1010)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1011)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1012)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1013)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1014)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1015)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1016)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1017)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1018)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1019)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1020)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1021)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1022)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1023)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1024)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1025)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1026)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1027)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1028)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1029)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1030)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1031)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1032)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1033)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1034)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1035)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1036)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1037)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1038)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1039)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1040)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1041)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1042)
        Me.AdxRibbonMenu92.Controls.Add(Me.AdxRibbonButton1043)
        Me.AdxRibbonMenu92.Id = "adxRibbonMenu_b3f41c80d27449c1b4c7a0c571d1d595"
        Me.AdxRibbonMenu92.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu92.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1003.Caption = "All Events"
        Me.AdxRibbonButton1003.Description = "Availability: US Equities"
        Me.AdxRibbonButton1003.Id = "adxRibbonButton_f26ce70a9d9649d894b584951a4d4d5d"
        Me.AdxRibbonButton1003.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1003.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1004.Caption = "Alliance"
        Me.AdxRibbonButton1004.Description = "Availability: US Equities"
        Me.AdxRibbonButton1004.Id = "adxRibbonButton_c7631452d4064207b0e38b405d2e7041"
        Me.AdxRibbonButton1004.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1004.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1005.Caption = "Asset Purchase"
        Me.AdxRibbonButton1005.Description = "Availability: US Equities"
        Me.AdxRibbonButton1005.Id = "adxRibbonButton_d1c225a4840f4f78942fe44cb38aedc6"
        Me.AdxRibbonButton1005.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1005.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1006.Caption = "Asset Sale"
        Me.AdxRibbonButton1006.Description = "Availability: US Equities"
        Me.AdxRibbonButton1006.Id = "adxRibbonButton_9fb3ab2a56e349498d8e505524ef96c5"
        Me.AdxRibbonButton1006.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1006.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1007.Caption = "BU Close"
        Me.AdxRibbonButton1007.Description = "Availability: US Equities"
        Me.AdxRibbonButton1007.Id = "adxRibbonButton_49e440b619d44070b89c09500534bd6d"
        Me.AdxRibbonButton1007.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1007.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1008.Caption = "BU Purchase"
        Me.AdxRibbonButton1008.Description = "Availability: US Equities"
        Me.AdxRibbonButton1008.Id = "adxRibbonButton_2bfc85420771486ca728d6df08726ef0"
        Me.AdxRibbonButton1008.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1008.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1009.Caption = "BU Sale"
        Me.AdxRibbonButton1009.Description = "Availability: US Equities"
        Me.AdxRibbonButton1009.Id = "adxRibbonButton_ffdd35c9d8fb4bd485b23d55cc610976"
        Me.AdxRibbonButton1009.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1009.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1010.Caption = "Business Expansion"
        Me.AdxRibbonButton1010.Description = "Availability: US Equities"
        Me.AdxRibbonButton1010.Id = "adxRibbonButton_688a16f981fd4438a7332b93dff40907"
        Me.AdxRibbonButton1010.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1010.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1011.Caption = "Buyback"
        Me.AdxRibbonButton1011.Description = "Availability: US Equities"
        Me.AdxRibbonButton1011.Id = "adxRibbonButton_9d36471f12024fe984772fe27ae60217"
        Me.AdxRibbonButton1011.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1011.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1012.Caption = "Buyback Update"
        Me.AdxRibbonButton1012.Description = "Availability: US Equities"
        Me.AdxRibbonButton1012.Id = "adxRibbonButton_8292dbfdea4641229ec1db4a2f84e997"
        Me.AdxRibbonButton1012.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1012.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1013.Caption = "CEO Change"
        Me.AdxRibbonButton1013.Description = "Availability: US Equities"
        Me.AdxRibbonButton1013.Id = "adxRibbonButton_12436eda1f0e46c486cd9e9ee24c9e1f"
        Me.AdxRibbonButton1013.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1013.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1014.Caption = "Contract Win"
        Me.AdxRibbonButton1014.Description = "Availability: US Equities"
        Me.AdxRibbonButton1014.Id = "adxRibbonButton_40d8b6b461a044af9278707ed02a137b"
        Me.AdxRibbonButton1014.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1014.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1015.Caption = "Credit Facility"
        Me.AdxRibbonButton1015.Description = "Availability: US Equities"
        Me.AdxRibbonButton1015.Id = "adxRibbonButton_4e0b9b5b8bcb4e168815bb7d1b4d55a3"
        Me.AdxRibbonButton1015.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1015.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1016.Caption = "Credit Rating"
        Me.AdxRibbonButton1016.Description = "Availability: US Equities"
        Me.AdxRibbonButton1016.Id = "adxRibbonButton_96d44a4c2b774cc18129bf8aec887b05"
        Me.AdxRibbonButton1016.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1016.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1017.Caption = "Divestment"
        Me.AdxRibbonButton1017.Description = "Availability: US Equities"
        Me.AdxRibbonButton1017.Id = "adxRibbonButton_0546695d53c6469a917a226b8e5e41f8"
        Me.AdxRibbonButton1017.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1017.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1018.Caption = "Dividend"
        Me.AdxRibbonButton1018.Description = "Availability: US Equities"
        Me.AdxRibbonButton1018.Id = "adxRibbonButton_1e3b072506044ab88f9904d8533a1be9"
        Me.AdxRibbonButton1018.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1018.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1019.Caption = "Downsizing"
        Me.AdxRibbonButton1019.Description = "Availability: US Equities"
        Me.AdxRibbonButton1019.Id = "adxRibbonButton_bcdc80ab2a4645658b3bac3ffb7157f3"
        Me.AdxRibbonButton1019.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1019.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1020.Caption = "Earnings Calendar"
        Me.AdxRibbonButton1020.Description = "Availability: US Equities"
        Me.AdxRibbonButton1020.Id = "adxRibbonButton_a155ec8342d64a2997b2ddbf4742ead0"
        Me.AdxRibbonButton1020.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1020.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1021.Caption = "Earnings Preview"
        Me.AdxRibbonButton1021.Description = "Availability: US Equities"
        Me.AdxRibbonButton1021.Id = "adxRibbonButton_e11e31f4558149768d32776a4d28269c"
        Me.AdxRibbonButton1021.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1021.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1022.Caption = "Earnings Release"
        Me.AdxRibbonButton1022.Description = "Availability: US Equities"
        Me.AdxRibbonButton1022.Id = "adxRibbonButton_a012115d520444a7bad956b80813c11f"
        Me.AdxRibbonButton1022.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1022.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1023.Caption = "Earnings Restatement"
        Me.AdxRibbonButton1023.Description = "Availability: US Equities"
        Me.AdxRibbonButton1023.Id = "adxRibbonButton_e20f5fab8f934d9095fe44ee91495365"
        Me.AdxRibbonButton1023.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1023.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1024.Caption = "Guidance"
        Me.AdxRibbonButton1024.Description = "Availability: US Equities"
        Me.AdxRibbonButton1024.Id = "adxRibbonButton_b95615276e4240e0a74903659c1d24ec"
        Me.AdxRibbonButton1024.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1024.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1025.Caption = "Impairments/Charges"
        Me.AdxRibbonButton1025.Description = "Availability: US Equities"
        Me.AdxRibbonButton1025.Id = "adxRibbonButton_eeeab0bf01f04bd6949636a4fd0f9c18"
        Me.AdxRibbonButton1025.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1025.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1026.Caption = "Investments"
        Me.AdxRibbonButton1026.Description = "Availability: US Equities"
        Me.AdxRibbonButton1026.Id = "adxRibbonButton_754df406f083450ca1762851574eeb64"
        Me.AdxRibbonButton1026.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1026.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1027.Caption = "Issue Debt"
        Me.AdxRibbonButton1027.Description = "Availability: US Equities"
        Me.AdxRibbonButton1027.Id = "adxRibbonButton_203f69de427e48c6a555614e1f151ac1"
        Me.AdxRibbonButton1027.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1027.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1028.Caption = "Issue Equity"
        Me.AdxRibbonButton1028.Description = "Availability: US Equities"
        Me.AdxRibbonButton1028.Id = "adxRibbonButton_16ac7828b571410dacc6aa707a3a3b20"
        Me.AdxRibbonButton1028.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1028.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1029.Caption = "Joint Venture"
        Me.AdxRibbonButton1029.Description = "Availability: US Equities"
        Me.AdxRibbonButton1029.Id = "adxRibbonButton_33a637c865ab463185f5f91fe0cc5150"
        Me.AdxRibbonButton1029.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1029.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1030.Caption = "Layoff"
        Me.AdxRibbonButton1030.Description = "Availability: US Equities"
        Me.AdxRibbonButton1030.Id = "adxRibbonButton_1c0978a696d44658a197094a975472fc"
        Me.AdxRibbonButton1030.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1030.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1031.Caption = "License Agreement"
        Me.AdxRibbonButton1031.Description = "Availability: US Equities"
        Me.AdxRibbonButton1031.Id = "adxRibbonButton_3543b195e4834a8599dcbb180ca5c4b6"
        Me.AdxRibbonButton1031.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1031.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1032.Caption = "M&A Announcement"
        Me.AdxRibbonButton1032.Description = "Availability: US Equities"
        Me.AdxRibbonButton1032.Id = "adxRibbonButton_e305d33e6b0044b78e8cb21dc0d87ff6"
        Me.AdxRibbonButton1032.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1032.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1033.Caption = "Patents & Copyrights"
        Me.AdxRibbonButton1033.Description = "Availability: US Equities"
        Me.AdxRibbonButton1033.Id = "adxRibbonButton_4baeb0ffdf2d4d86af86f0ed435c1be4"
        Me.AdxRibbonButton1033.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1033.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1034.Caption = "Poison Pill"
        Me.AdxRibbonButton1034.Description = "Availability: US Equities"
        Me.AdxRibbonButton1034.Id = "adxRibbonButton_fcdc124e58774dbeb2d41bb7b6fa7a39"
        Me.AdxRibbonButton1034.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1034.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1035.Caption = "Product Recall"
        Me.AdxRibbonButton1035.Description = "Availability: US Equities"
        Me.AdxRibbonButton1035.Id = "adxRibbonButton_648a818f1a0847d4bbc92d30358a06e4"
        Me.AdxRibbonButton1035.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1035.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1036.Caption = "Product/Service"
        Me.AdxRibbonButton1036.Description = "Availability: US Equities"
        Me.AdxRibbonButton1036.Id = "adxRibbonButton_895610779070447681a021fdb3cd49bd"
        Me.AdxRibbonButton1036.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1036.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1037.Caption = "Redemption"
        Me.AdxRibbonButton1037.Description = "Availability: US Equities"
        Me.AdxRibbonButton1037.Id = "adxRibbonButton_dcc2115be5e8476e98295353744a4cc5"
        Me.AdxRibbonButton1037.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1037.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1038.Caption = "Reorg"
        Me.AdxRibbonButton1038.Description = "Availability: US Equities"
        Me.AdxRibbonButton1038.Id = "adxRibbonButton_8eb9430b149b4a10b14be75d45ad9500"
        Me.AdxRibbonButton1038.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1038.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1039.Caption = "Sales"
        Me.AdxRibbonButton1039.Description = "Availability: US Equities"
        Me.AdxRibbonButton1039.Id = "adxRibbonButton_7109d7ad97ff466abe5a2d699852439a"
        Me.AdxRibbonButton1039.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1039.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1040.Caption = "Spin-off"
        Me.AdxRibbonButton1040.Description = "Availability: US Equities"
        Me.AdxRibbonButton1040.Id = "adxRibbonButton_71ee4397427249309a15512ac321d976"
        Me.AdxRibbonButton1040.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1040.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1041.Caption = "Stock Split"
        Me.AdxRibbonButton1041.Description = "Availability: US Equities"
        Me.AdxRibbonButton1041.Id = "adxRibbonButton_d95eaaffd99344e0bb4d39ecd47ac6cb"
        Me.AdxRibbonButton1041.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1041.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1042.Caption = "Strategy"
        Me.AdxRibbonButton1042.Description = "Availability: US Equities"
        Me.AdxRibbonButton1042.Id = "adxRibbonButton_03411a2ffa6d48559e64c89d9390abff"
        Me.AdxRibbonButton1042.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1042.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1043.Caption = "Tender Offer"
        Me.AdxRibbonButton1043.Description = "Availability: US Equities"
        Me.AdxRibbonButton1043.Id = "adxRibbonButton_5a3918a090e84c6981704c9b43027daa"
        Me.AdxRibbonButton1043.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1043.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu140.Caption = "Technical Analysis"
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonMenu63)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonMenu183)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton382)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton460)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton467)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton468)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton469)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton470)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton471)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton984)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1822)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1823)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1824)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1825)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1826)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1827)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1828)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1829)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1830)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1831)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1832)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1833)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1834)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1835)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1836)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1837)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1838)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1839)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1840)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1841)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1842)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1843)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1844)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1845)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1846)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1847)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1848)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1849)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1850)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1851)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1852)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1853)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1854)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1855)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1856)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1857)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1858)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1859)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1860)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1861)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1862)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1863)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1864)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1865)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1866)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1867)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1868)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1869)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1870)
        Me.AdxRibbonMenu140.Controls.Add(Me.AdxRibbonButton1871)
        Me.AdxRibbonMenu140.Id = "adxRibbonMenu_931f680dd72942b9932ff105ed5130c5"
        Me.AdxRibbonMenu140.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu140.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu63.Caption = "Single Asset Analysis"
        Me.AdxRibbonMenu63.Controls.Add(Me.AdxRibbonMenu128)
        Me.AdxRibbonMenu63.Controls.Add(Me.AdxRibbonMenu149)
        Me.AdxRibbonMenu63.Controls.Add(Me.AdxRibbonMenu146)
        Me.AdxRibbonMenu63.Controls.Add(Me.AdxRibbonMenu73)
        Me.AdxRibbonMenu63.Controls.Add(Me.AdxRibbonMenu141)
        Me.AdxRibbonMenu63.Controls.Add(Me.AdxRibbonMenu142)
        Me.AdxRibbonMenu63.Id = "adxRibbonMenu_ac5d177deaee4aca862d4c293458f06f"
        Me.AdxRibbonMenu63.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu63.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu128.Caption = "Percent Change"
        Me.AdxRibbonMenu128.Controls.Add(Me.AdxRibbonMenu144)
        Me.AdxRibbonMenu128.Controls.Add(Me.AdxRibbonMenu145)
    End Sub

End Class
