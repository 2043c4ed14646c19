Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.AdxRibbonButton263.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton263.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton264.Caption = "Day Sales Outstanding"
        Me.AdxRibbonButton264.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton264.Id = "adxRibbonButton_090deb6bde3b47e183e9fc3ed5e157d9"
        Me.AdxRibbonButton264.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton264.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton265.Caption = "Day Sales Outstanding - Time Weighted"
        Me.AdxRibbonButton265.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton265.Id = "adxRibbonButton_35b9547cbd41471fa299453a517630ff"
        Me.AdxRibbonButton265.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton265.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton266.Caption = "Earnings Growth"
        Me.AdxRibbonButton266.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton266.Id = "adxRibbonButton_d6f4cd23360b4586a48e4d2011268c5f"
        Me.AdxRibbonButton266.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton266.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton267.Caption = "Extraordinary Gains or Losses from Sale of Asset"
        Me.AdxRibbonButton267.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton267.Id = "adxRibbonButton_663b2de523784371b7dc4ae382cc29ce"
        Me.AdxRibbonButton267.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton267.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton268.Caption = "Pre Tax Profit Margin"
        Me.AdxRibbonButton268.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton268.Id = "adxRibbonButton_9907e25776f94236a376ef0fbd528237"
        Me.AdxRibbonButton268.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton268.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu14.Caption = "Cash Flow Statement"
        Me.AdxRibbonMenu14.Controls.Add(Me.AdxRibbonMenu117)
        Me.AdxRibbonMenu14.Id = "adxRibbonMenu_2a5e8c3f5ff14d168365bf200e4a4b1d"
        Me.AdxRibbonMenu14.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu14.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu117.Caption = "Latest Cash Flow Statement"
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton269)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton270)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton271)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton272)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton273)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton274)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton275)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton276)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton277)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton278)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton279)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton280)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton281)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton282)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton283)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton284)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton285)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton286)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton287)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton288)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton289)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton290)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton291)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton292)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton293)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton294)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton295)
        Me.AdxRibbonMenu117.Controls.Add(Me.AdxRibbonButton296)
        Me.AdxRibbonMenu117.Id = "adxRibbonMenu_a8938140a03f4371b4e09e01e7874b42"
        Me.AdxRibbonMenu117.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu117.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton269.Caption = "Cash Dividends Paid"
        Me.AdxRibbonButton269.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton269.Id = "adxRibbonButton_11e411d8db504c25a1fde4069ea3a347"
        Me.AdxRibbonButton269.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton269.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton270.Caption = "Change in Capital Stock"
        Me.AdxRibbonButton270.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton270.Id = "adxRibbonButton_5367c524cf3145c6b5d8f0885070f2a0"
        Me.AdxRibbonButton270.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton270.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton271.Caption = "Changes in Working Capital"
        Me.AdxRibbonButton271.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton271.Id = "adxRibbonButton_9da21dbf87484ae9b61089288c36c412"
        Me.AdxRibbonButton271.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton271.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton272.Caption = "Deferred Taxes & Investment Tax Credit"
        Me.AdxRibbonButton272.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton272.Id = "adxRibbonButton_55beba4e7ebc49f6820d38c7141b6bc1"
        Me.AdxRibbonButton272.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton272.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton273.Caption = "Depreciation or Depletion (excluding Amortization)"
        Me.AdxRibbonButton273.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton273.Id = "adxRibbonButton_5b504be681114e7795bb9ba7e53f7383"
        Me.AdxRibbonButton273.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton273.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton274.Caption = "Exchange Rate Effect"
        Me.AdxRibbonButton274.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton274.Id = "adxRibbonButton_67e4b8dc6ba649fa8e9d247d90fb4267"
        Me.AdxRibbonButton274.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton274.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton275.Caption = "Extraordinary Item"
        Me.AdxRibbonButton275.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton275.Id = "adxRibbonButton_aa68063a4d3e425ba70b02831809ae72"
        Me.AdxRibbonButton275.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton275.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton276.Caption = "Extraordinary Items (including Accounting Change)"
        Me.AdxRibbonButton276.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton276.Id = "adxRibbonButton_90651d2a5b0c4685a1ab213aaa083cb2"
        Me.AdxRibbonButton276.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton276.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton277.Caption = "Free Cash Flow"
        Me.AdxRibbonButton277.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton277.Id = "adxRibbonButton_277958ddbb79457e9a8663b2e079e2fa"
        Me.AdxRibbonButton277.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton277.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton278.Caption = "Free Cash Flow Per Share (Diluted)"
        Me.AdxRibbonButton278.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton278.Id = "adxRibbonButton_cfdc1abf71b941a6bb3dc5f96abf506c"
        Me.AdxRibbonButton278.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton278.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton279.Caption = "Funds from Operations"
        Me.AdxRibbonButton279.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton279.Id = "adxRibbonButton_182adf6aa5244be08b12a84296cde63e"
        Me.AdxRibbonButton279.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton279.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton280.Caption = "Issuance or Reduction of Debt, Net"
        Me.AdxRibbonButton280.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton280.Id = "adxRibbonButton_8860ea3c298d442198f68faefaacd3db"
        Me.AdxRibbonButton280.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton280.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton281.Caption = "Miscellaneous Funds"
        Me.AdxRibbonButton281.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton281.Id = "adxRibbonButton_266be80e055e4c53b25a5d1ec620b63c"
        Me.AdxRibbonButton281.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton281.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton282.Caption = "Net Assets From Acquisitions"
        Me.AdxRibbonButton282.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton282.Id = "adxRibbonButton_d483e218ed8a44478d00eb83e739a35c"
        Me.AdxRibbonButton282.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton282.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton283.Caption = "Net Change in Cash"
        Me.AdxRibbonButton283.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton283.Id = "adxRibbonButton_2b215ba63a2248d7910575f017fc42b6"
        Me.AdxRibbonButton283.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton283.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton284.Caption = "Net Financing Active Other Cash Flow"
        Me.AdxRibbonButton284.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton284.Id = "adxRibbonButton_27d7b1db7c54448290b5f3ae620d2ee0"
        Me.AdxRibbonButton284.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton284.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton285.Caption = "Net Financing Cash Flow"
        Me.AdxRibbonButton285.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton285.Id = "adxRibbonButton_b71c62babbfa4a4683abc7a3c8f9b5b2"
        Me.AdxRibbonButton285.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton285.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton286.Caption = "Net Investing Cash Flow"
        Me.AdxRibbonButton286.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton286.Id = "adxRibbonButton_9cc4180020354a23b4eadc30153fbd9b"
        Me.AdxRibbonButton286.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton286.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton287.Caption = "Net Operating Cash Flow"
        Me.AdxRibbonButton287.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton287.Id = "adxRibbonButton_a2ef0a935df94f68ab93b3663eded00b"
        Me.AdxRibbonButton287.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton287.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton288.Caption = "Other Financing Activities (Sources)"
        Me.AdxRibbonButton288.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton288.Id = "adxRibbonButton_5b8e3d1a43e54e689ba9c7528e9a1519"
        Me.AdxRibbonButton288.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton288.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton289.Caption = "Other Funds (Non cash)"
        Me.AdxRibbonButton289.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton289.Id = "adxRibbonButton_4ccfd68619694f5c91f4522dacdf9830"
        Me.AdxRibbonButton289.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton289.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton290.Caption = "Other Sources"
        Me.AdxRibbonButton290.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton290.Id = "adxRibbonButton_37ac7895e7d042d99405eaa3b00e9dca"
        Me.AdxRibbonButton290.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton290.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton291.Caption = "Other Uses"
        Me.AdxRibbonButton291.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton291.Id = "adxRibbonButton_d0e7903c4896440090a9cfbef62d72d0"
        Me.AdxRibbonButton291.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton291.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton292.Caption = "Purchase or Sale of Investments"
        Me.AdxRibbonButton292.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton292.Id = "adxRibbonButton_6b4c1afbf3d44e3cae58a617d2af27a7"
        Me.AdxRibbonButton292.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton292.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton293.Caption = "Sale of Fixed Assets and Businesses"
        Me.AdxRibbonButton293.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton293.Id = "adxRibbonButton_04997c1b10404d87a181613aa328f547"
        Me.AdxRibbonButton293.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton293.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton294.Caption = "Total Cash"
        Me.AdxRibbonButton294.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton294.Id = "adxRibbonButton_ce6edb4f4f1c40389b5ffcfc9c666240"
        Me.AdxRibbonButton294.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton294.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton295.Caption = "Total Customer Deposits"
        Me.AdxRibbonButton295.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton295.Id = "adxRibbonButton_bae839fba08c4bcd8a9b92d674f85049"
        Me.AdxRibbonButton295.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton295.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton296.Caption = "Total Deposits"
        Me.AdxRibbonButton296.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton296.Id = "adxRibbonButton_e4e52b91a5d74c5ab1e7b62deb92bd8c"
        Me.AdxRibbonButton296.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton296.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu15.Caption = "Balance Sheet"
        Me.AdxRibbonMenu15.Controls.Add(Me.AdxRibbonMenu119)
        Me.AdxRibbonMenu15.Controls.Add(Me.AdxRibbonMenu120)
        Me.AdxRibbonMenu15.Id = "adxRibbonMenu_ffd1c1dc16024654875654002b1ac871"
        Me.AdxRibbonMenu15.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu15.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu119.Caption = "Latest Balance Sheet"
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton297)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton298)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton299)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton300)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton301)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton302)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton303)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton304)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton305)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton306)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton307)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton308)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton309)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton310)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton311)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton312)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton313)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton314)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton315)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton316)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton317)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton318)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton319)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton320)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton321)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton322)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton323)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton324)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton325)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton326)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton327)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton328)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton329)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton330)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton331)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton332)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton333)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton334)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton335)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton336)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton337)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton338)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton339)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton822)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton983)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton996)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton998)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1185)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1186)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1187)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1188)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1189)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1190)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1191)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1192)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1193)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1194)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1195)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1196)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1197)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1198)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1199)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1200)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1201)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1202)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1203)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1204)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1205)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1206)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1207)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1210)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1211)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1212)
        Me.AdxRibbonMenu119.Controls.Add(Me.AdxRibbonButton1213)
        Me.AdxRibbonMenu119.Id = "adxRibbonMenu_83da9af051b4476fb71a75257bde98ad"
        Me.AdxRibbonMenu119.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu119.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton297.Caption = "Accounts Payable"
        Me.AdxRibbonButton297.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton297.Id = "adxRibbonButton_22b51fb1c5dd43d8a3d969c64f439798"
        Me.AdxRibbonButton297.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton297.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton298.Caption = "Accounts Receivables Net"
        Me.AdxRibbonButton298.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton298.Id = "adxRibbonButton_c41df7031a234b7884644e36e2d2f398"
        Me.AdxRibbonButton298.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton298.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton299.Caption = "Accrued Expenses"
        Me.AdxRibbonButton299.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton299.Id = "adxRibbonButton_8b0cc3507af942e19b87d40a70fe2250"
        Me.AdxRibbonButton299.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton299.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton300.Caption = "Accumulated Depreciation"
        Me.AdxRibbonButton300.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton300.Id = "adxRibbonButton_fd83d5dd1de94bfe9757e67a5286836f"
        Me.AdxRibbonButton300.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton300.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton301.Caption = "Accumulated Depreciation - Construction in Progress"
        Me.AdxRibbonButton301.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton301.Id = "adxRibbonButton_ca512860e96848a682eaa01070a37060"
        Me.AdxRibbonButton301.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton301.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton302.Caption = "Accumulated Depreciation -Machinery & Equipment"
        Me.AdxRibbonButton302.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton302.Id = "adxRibbonButton_30c11d0975434f6794d6e1a8842ace26"
        Me.AdxRibbonButton302.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton302.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton303.Caption = "Accumulated Minority Interest"
        Me.AdxRibbonButton303.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton303.Id = "adxRibbonButton_9e14a2e546a44077a85a9fc0c6853f1f"
        Me.AdxRibbonButton303.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton303.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton304.Caption = "Accumulated Other Compensation Income - Other Adustments"
        Me.AdxRibbonButton304.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton304.Id = "adxRibbonButton_bc72791109ce4cd998313b6c6dafbfaa"
        Me.AdxRibbonButton304.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton304.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton305.Caption = "Amortization of Intangible Assets"
        Me.AdxRibbonButton305.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton305.Id = "adxRibbonButton_5782c9e8e3d04dfeac34a9f60a0d0354"
        Me.AdxRibbonButton305.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton305.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton306.Caption = "Book Value"
        Me.AdxRibbonButton306.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton306.Id = "adxRibbonButton_9bb1309ed6d64961a91e4be4a64e773c"
        Me.AdxRibbonButton306.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton306.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton307.Caption = "Book Value Per Share"
        Me.AdxRibbonButton307.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton307.Id = "adxRibbonButton_0aeaaec65dec4fbfb20497b7c536cab4"
        Me.AdxRibbonButton307.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton307.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton308.Caption = "Capital Leases"
        Me.AdxRibbonButton308.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton308.Id = "adxRibbonButton_231a93b0e64f487a800ba8ad90f28970"
        Me.AdxRibbonButton308.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton308.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton309.Caption = "Cash & Short Term Investments"
        Me.AdxRibbonButton309.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton309.Id = "adxRibbonButton_d975086eb93845c9b5b3b8caf764a305"
        Me.AdxRibbonButton309.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton309.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton310.Caption = "Common Equity"
        Me.AdxRibbonButton310.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton310.Id = "adxRibbonButton_3306cfaf20f74f4eae4d366725514a28"
        Me.AdxRibbonButton310.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton310.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton311.Caption = "Cumulative Translation Adjustment"
        Me.AdxRibbonButton311.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton311.Id = "adxRibbonButton_3ad03ddac41142d89969aed3a55eedc9"
        Me.AdxRibbonButton311.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton311.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton312.Caption = "Deferred Tax Assets"
        Me.AdxRibbonButton312.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton312.Id = "adxRibbonButton_cb5b23373f404de6a3a39ace0f5919a6"
        Me.AdxRibbonButton312.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton312.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton313.Caption = "Deferred Tax Liabilities"
        Me.AdxRibbonButton313.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton313.Id = "adxRibbonButton_a7d7c1fe7ecd4f4f973d43da68bfa528"
        Me.AdxRibbonButton313.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton313.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton314.Caption = "Deferred Taxes"
        Me.AdxRibbonButton314.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton314.Id = "adxRibbonButton_73193a0a6cd147d9a0289955f78877b3"
        Me.AdxRibbonButton314.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton314.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton315.Caption = "Deferred Taxes (excluding Investment Tax Credits)"
        Me.AdxRibbonButton315.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton315.Id = "adxRibbonButton_1d3de065700245a6a718035a248000e1"
        Me.AdxRibbonButton315.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton315.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton316.Caption = "Depreciation"
        Me.AdxRibbonButton316.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton316.Id = "adxRibbonButton_1b9c343938ac449f8ad4b11bcc618eea"
        Me.AdxRibbonButton316.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton316.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton317.Caption = "Depreciation & Amortization"
        Me.AdxRibbonButton317.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton317.Id = "adxRibbonButton_6349f30770174fbabaf2915c2e639c10"
        Me.AdxRibbonButton317.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton317.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton318.Caption = "Float"
        Me.AdxRibbonButton318.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton318.Id = "adxRibbonButton_dec236156cbc43fe8507eafa19f24e7e"
        Me.AdxRibbonButton318.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton318.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton319.Caption = "Float - Current"
        Me.AdxRibbonButton319.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton319.Id = "adxRibbonButton_b9142663eff549228a2f0f9f1532565c"
        Me.AdxRibbonButton319.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton319.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton320.Caption = "Income Tax Payable"
        Me.AdxRibbonButton320.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton320.Id = "adxRibbonButton_de6ba28e0d5845629a22179ee5a48deb"
        Me.AdxRibbonButton320.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton320.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton321.Caption = "Intangible Assets"
        Me.AdxRibbonButton321.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton321.Id = "adxRibbonButton_55fff649e74d46b3abf1fdd10d7261bc"
        Me.AdxRibbonButton321.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton321.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton322.Caption = "Interest Receivables"
        Me.AdxRibbonButton322.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton322.Id = "adxRibbonButton_969e08b373414e9c9288799efeb81ccf"
        Me.AdxRibbonButton322.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton322.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton323.Caption = "Inventories"
        Me.AdxRibbonButton323.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton323.Id = "adxRibbonButton_37c9a40b62094e88b4e66702fef268d9"
        Me.AdxRibbonButton323.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton323.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton324.Caption = "Inventories - Finished Goods"
        Me.AdxRibbonButton324.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton324.Id = "adxRibbonButton_70c076efcecc4878a2eaefa3bdd6e01b"
        Me.AdxRibbonButton324.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton324.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton325.Caption = "Inventories - Progress Payments & Other"
        Me.AdxRibbonButton325.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton325.Id = "adxRibbonButton_73a314b9984f45af97d6aec8d4243750"
        Me.AdxRibbonButton325.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton325.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton326.Caption = "Inventories - Raw Materials"
        Me.AdxRibbonButton326.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton326.Id = "adxRibbonButton_3a9310fbe75847b7a44274d3c3d5eb60"
        Me.AdxRibbonButton326.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton326.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton327.Caption = "Inventories - Work In Progress"
        Me.AdxRibbonButton327.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton327.Id = "adxRibbonButton_96a5c10b98c74a7c9774405c724f0904"
        Me.AdxRibbonButton327.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton327.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton328.Caption = "Inventories (Cash Flow)"
        Me.AdxRibbonButton328.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton328.Id = "adxRibbonButton_f90d67d39ad54397af2cce607cfc4bbc"
        Me.AdxRibbonButton328.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton328.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton329.Caption = "Invesment in Unconsolidated Affiliates"
        Me.AdxRibbonButton329.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton329.Id = "adxRibbonButton_12412c6eb2b04ca0b4f360c736db6cb0"
        Me.AdxRibbonButton329.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton329.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton330.Caption = "Investment Securities"
        Me.AdxRibbonButton330.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton330.Id = "adxRibbonButton_189338cf042c4bb9829080a18321737d"
        Me.AdxRibbonButton330.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton330.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton331.Caption = "Investments"
        Me.AdxRibbonButton331.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton331.Id = "adxRibbonButton_56bdc8d2245546cfa50c48d0f230c7f9"
        Me.AdxRibbonButton331.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton331.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton332.Caption = "Investments and Long-Term Receivables"
        Me.AdxRibbonButton332.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton332.Id = "adxRibbonButton_5dcde90167494cb5bf6b0ec181b318e7"
        Me.AdxRibbonButton332.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton332.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton333.Caption = "Loan Loss Provision"
        Me.AdxRibbonButton333.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton333.Id = "adxRibbonButton_43738e22c1fa4b02858baedb9adccbba"
        Me.AdxRibbonButton333.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton333.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton334.Caption = "Long Term Debt"
        Me.AdxRibbonButton334.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton334.Id = "adxRibbonButton_3dcd3ce29b964345b58105b5a52c6708"
        Me.AdxRibbonButton334.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton334.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton335.Caption = "Long-Term Note Receivable"
        Me.AdxRibbonButton335.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton335.Id = "adxRibbonButton_3076777263284368b0e50ff944e5634f"
        Me.AdxRibbonButton335.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton335.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton336.Caption = "Losses, Claims & Reserves"
        Me.AdxRibbonButton336.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton336.Id = "adxRibbonButton_955e024e5398439bb160b01461bcc0c9"
        Me.AdxRibbonButton336.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton336.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton337.Caption = "Net Goodwill"
        Me.AdxRibbonButton337.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton337.Id = "adxRibbonButton_3f05dad416b14c9785c37280c78d6913"
        Me.AdxRibbonButton337.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton337.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton338.Caption = "Net Loans"
        Me.AdxRibbonButton338.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton338.Id = "adxRibbonButton_88d1033cfa4f433090797e484a53b5dd"
        Me.AdxRibbonButton338.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton338.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton339.Caption = "Net Property, Plant & Equipment"
        Me.AdxRibbonButton339.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton339.Id = "adxRibbonButton_ea598f73becf47b4a6d31674527691a6"
        Me.AdxRibbonButton339.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton339.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton822.Caption = "Non-Equity Reserves"
        Me.AdxRibbonButton822.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton822.Id = "adxRibbonButton_32949f6b43d84a4a9a508594203fe8d6"
        Me.AdxRibbonButton822.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton822.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton983.Caption = "Notes Payable"
        Me.AdxRibbonButton983.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton983.Id = "adxRibbonButton_26f15db7f9dc4656b3d4f92c92b667a8"
        Me.AdxRibbonButton983.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton983.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton996.Caption = "Other Accruals"
        Me.AdxRibbonButton996.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton996.Id = "adxRibbonButton_36f7dbcd57944583a013d23e92947e73"
        Me.AdxRibbonButton996.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton996.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton998.Caption = "Other Assets"
        Me.AdxRibbonButton998.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton998.Id = "adxRibbonButton_4d017c7d4d944740a8ca81a0e9190db5"
        Me.AdxRibbonButton998.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton998.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1185.Caption = "Other Current Assets"
        Me.AdxRibbonButton1185.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1185.Id = "adxRibbonButton_1db071d115be42408b25a53b9c10fcce"
        Me.AdxRibbonButton1185.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1185.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1186.Caption = "Other Intangible Assets"
        Me.AdxRibbonButton1186.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1186.Id = "adxRibbonButton_f9a4e5430b3442b1879667203e73c966"
        Me.AdxRibbonButton1186.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1186.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1187.Caption = "Other Liabilities"
        Me.AdxRibbonButton1187.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1187.Id = "adxRibbonButton_3af2bb9f17fe49cc95553878c67cd1f0"
        Me.AdxRibbonButton1187.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1187.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1188.Caption = "Other Liabilities (excluding Deferred Revenue)"
        Me.AdxRibbonButton1188.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1188.Id = "adxRibbonButton_af51ee57a4234fe7b8e9f50a2453849c"
        Me.AdxRibbonButton1188.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1188.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1189.Caption = "Other Receivables"
        Me.AdxRibbonButton1189.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1189.Id = "adxRibbonButton_66693fc55eb7490e9f912bb415d0e89f"
        Me.AdxRibbonButton1189.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1189.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1190.Caption = "Preferred Stock - Carrying Value"
        Me.AdxRibbonButton1190.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1190.Id = "adxRibbonButton_7d1750ee690f4487b3dba043a1505be0"
        Me.AdxRibbonButton1190.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1190.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1191.Caption = "Premium Balance Receivables - Insurance"
        Me.AdxRibbonButton1191.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1191.Id = "adxRibbonButton_bee04396da234be3a07020211b6495e0"
        Me.AdxRibbonButton1191.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1191.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1192.Caption = "Prepaid Expenses"
        Me.AdxRibbonButton1192.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1192.Id = "adxRibbonButton_fc61a0dd012d42c7a66aaddbaf462f57"
        Me.AdxRibbonButton1192.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1192.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1193.Caption = "Property"
        Me.AdxRibbonButton1193.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1193.Id = "adxRibbonButton_1098000f3cb341d3b7db278605a72a15"
        Me.AdxRibbonButton1193.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1193.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1194.Caption = "Provision for Risks Charges"
        Me.AdxRibbonButton1194.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1194.Id = "adxRibbonButton_3833bdf4cdbd41f186783d224ac0044f"
        Me.AdxRibbonButton1194.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1194.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1195.Caption = "Real Estate Assets"
        Me.AdxRibbonButton1195.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1195.Id = "adxRibbonButton_3b7b4d39cc084591a5533f4707410cb2"
        Me.AdxRibbonButton1195.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1195.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1196.Caption = "Research &  Development"
        Me.AdxRibbonButton1196.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1196.Id = "adxRibbonButton_2e85cd94638c4331aa403bd9fadfc9a0"
        Me.AdxRibbonButton1196.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1196.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1197.Caption = "Short Term Debt (including Current Position of Long Term Debt)"
        Me.AdxRibbonButton1197.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1197.Id = "adxRibbonButton_239e56fee88d40eeafcafad87d435207"
        Me.AdxRibbonButton1197.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1197.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1198.Caption = "Short Term Receivables"
        Me.AdxRibbonButton1198.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1198.Id = "adxRibbonButton_ecc65fc955fc4668b4c172b71e54b395"
        Me.AdxRibbonButton1198.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1198.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1199.Caption = "Tangible Other Assets"
        Me.AdxRibbonButton1199.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1199.Id = "adxRibbonButton_7476891a4543446cb5fcebda1e80b2b6"
        Me.AdxRibbonButton1199.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1199.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1200.Caption = "Total Assets"
        Me.AdxRibbonButton1200.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1200.Id = "adxRibbonButton_8a7327d0ec9e439ca88fdb3fecc3c90a"
        Me.AdxRibbonButton1200.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1200.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1201.Caption = "Total Current Assets"
        Me.AdxRibbonButton1201.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1201.Id = "adxRibbonButton_af5ea39de7df4258aecc48236e27abc5"
        Me.AdxRibbonButton1201.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1201.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1202.Caption = "Total Current Liabilities"
        Me.AdxRibbonButton1202.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1202.Id = "adxRibbonButton_a604191ddb634bababeaf84988284e87"
        Me.AdxRibbonButton1202.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1202.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1203.Caption = "Total Debt"
        Me.AdxRibbonButton1203.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1203.Id = "adxRibbonButton_dfd671f039f04165bbcf55a985cd1ec9"
        Me.AdxRibbonButton1203.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1203.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1204.Caption = "Total Enterprise Value"
        Me.AdxRibbonButton1204.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1204.Id = "adxRibbonButton_5093f7ef544144dea75f185583e54ab7"
        Me.AdxRibbonButton1204.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1204.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1205.Caption = "Total Equity"
        Me.AdxRibbonButton1205.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1205.Id = "adxRibbonButton_70d026d891154371a953c85468620480"
        Me.AdxRibbonButton1205.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1205.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1206.Caption = "Total Investments and Advances"
        Me.AdxRibbonButton1206.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1206.Id = "adxRibbonButton_273228ba4d844da9940c940e13fc0f83"
        Me.AdxRibbonButton1206.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1206.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1207.Caption = "Total Liabilities"
        Me.AdxRibbonButton1207.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1207.Id = "adxRibbonButton_a436ba8c7071496591425315bddff299"
        Me.AdxRibbonButton1207.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1207.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1210.Caption = "Total Liabilities & Stockholders Equity"
        Me.AdxRibbonButton1210.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1210.Id = "adxRibbonButton_f739a3dcbeb44a25a30774833384a2fd"
        Me.AdxRibbonButton1210.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1210.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1211.Caption = "Total Shareholders Equity"
        Me.AdxRibbonButton1211.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1211.Id = "adxRibbonButton_63f54b7444c34cf4aca801bb6114c0a3"
        Me.AdxRibbonButton1211.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1211.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1212.Caption = "Working Capital"
        Me.AdxRibbonButton1212.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1212.Id = "adxRibbonButton_99fd1f86886045f5abdd1e834d499cd8"
        Me.AdxRibbonButton1212.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1212.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1213.Caption = "Working Capital Per Share"
        Me.AdxRibbonButton1213.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1213.Id = "adxRibbonButton_26e3a33d374244ca8cc05e2d0b401192"
        Me.AdxRibbonButton1213.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1213.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu120.Caption = "Balance Sheet Stastics"
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1214)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1215)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1216)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1217)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1218)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1219)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1220)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1221)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1222)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1223)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1224)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1225)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1226)
        Me.AdxRibbonMenu120.Controls.Add(Me.AdxRibbonButton1227)
    End Sub

End Class
