Imports AddinExpress.MSO
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'AdxRibbonButton141
        '
        Me.AdxRibbonButton141.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton141.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton142
        '
        Me.AdxRibbonButton142.Caption = "Percent Price Change 10 Days"
        Me.AdxRibbonButton142.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton142.Id = "adxRibbonButton_36d81c392ab745a1943b16b71d98c9de"
        Me.AdxRibbonButton142.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton142.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton143
        '
        Me.AdxRibbonButton143.Caption = "Percent Price Change 13 weeks"
        Me.AdxRibbonButton143.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton143.Id = "adxRibbonButton_8d913e1c19ad4ba18bef42730c904cae"
        Me.AdxRibbonButton143.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton143.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton145
        '
        Me.AdxRibbonButton145.Caption = "Percent Price Change 26 Weeks"
        Me.AdxRibbonButton145.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton145.Id = "adxRibbonButton_fbf430d3148c494a95c390ea35aaee36"
        Me.AdxRibbonButton145.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton145.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton147
        '
        Me.AdxRibbonButton147.Caption = "Percent Price Change 4 Weeks"
        Me.AdxRibbonButton147.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton147.Id = "adxRibbonButton_a683e6ce65fa446c9aa6484599a30fc6"
        Me.AdxRibbonButton147.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton147.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton148
        '
        Me.AdxRibbonButton148.Caption = "Percent Price Change 52 weeks"
        Me.AdxRibbonButton148.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton148.Id = "adxRibbonButton_65334101f8fe445cba9090ca3f8c667a"
        Me.AdxRibbonButton148.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton148.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton151
        '
        Me.AdxRibbonButton151.Caption = "Percent Price Change MTD"
        Me.AdxRibbonButton151.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton151.Id = "adxRibbonButton_7a87ba7a75be4e188b48d40e94d53cec"
        Me.AdxRibbonButton151.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton151.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton152
        '
        Me.AdxRibbonButton152.Caption = "Percent Price Change YTD"
        Me.AdxRibbonButton152.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton152.Id = "adxRibbonButton_70115f84ab084c3b8df61756405c6406"
        Me.AdxRibbonButton152.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton152.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu122
        '
        Me.AdxRibbonMenu122.Caption = "Volume Statistics"
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton153)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton154)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton155)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton156)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton157)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton158)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton159)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton160)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton161)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton162)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton163)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton164)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton165)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton166)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton167)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton168)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton169)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton170)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton171)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton172)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton173)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton174)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton175)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton176)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton177)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton178)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton179)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton180)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton181)
        Me.AdxRibbonMenu122.Controls.Add(Me.AdxRibbonButton182)
        Me.AdxRibbonMenu122.Id = "adxRibbonMenu_ea1b4915e8d24a1e829c67dea09f50c7"
        Me.AdxRibbonMenu122.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu122.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton153
        '
        Me.AdxRibbonButton153.Caption = "Average Daily Volume Last 9 Months"
        Me.AdxRibbonButton153.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton153.Id = "adxRibbonButton_12f77f57f9b8431dad8f1d4c416528a3"
        Me.AdxRibbonButton153.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton153.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton154
        '
        Me.AdxRibbonButton154.Caption = "Average Daily Volume Last 10 Days"
        Me.AdxRibbonButton154.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton154.Id = "adxRibbonButton_8bde0a2b66fe486eaf81a60cf1c31a1b"
        Me.AdxRibbonButton154.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton154.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton155
        '
        Me.AdxRibbonButton155.Caption = "Average Daily Volume Last 12 Months"
        Me.AdxRibbonButton155.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton155.Id = "adxRibbonButton_4b3f5d5e7f8d469d9e48cf1fe2542d16"
        Me.AdxRibbonButton155.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton155.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton156
        '
        Me.AdxRibbonButton156.Caption = "Average Daily Volume Last 13 Weeks"
        Me.AdxRibbonButton156.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton156.Id = "adxRibbonButton_7e253315bb1045b2827b17993b2b42e1"
        Me.AdxRibbonButton156.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton156.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton157
        '
        Me.AdxRibbonButton157.Caption = "Average Daily Volume Last 2 Weeks"
        Me.AdxRibbonButton157.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton157.Id = "adxRibbonButton_c18484056db9462d8bdf5854d21bf79f"
        Me.AdxRibbonButton157.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton157.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton158
        '
        Me.AdxRibbonButton158.Caption = "Average Daily Volume Last 20 Days"
        Me.AdxRibbonButton158.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton158.Id = "adxRibbonButton_852189f76445419c9a11d9de30d556a1"
        Me.AdxRibbonButton158.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton158.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton159
        '
        Me.AdxRibbonButton159.Caption = "Average Daily Volume Last 26 Weeks"
        Me.AdxRibbonButton159.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton159.Id = "adxRibbonButton_91c422d7dc2143658fc0384f6336ce46"
        Me.AdxRibbonButton159.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton159.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton160
        '
        Me.AdxRibbonButton160.Caption = "Average Daily Volume Last 3 Months"
        Me.AdxRibbonButton160.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton160.Id = "adxRibbonButton_fb197075640b42c998e3ba3e6f48850f"
        Me.AdxRibbonButton160.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton160.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton161
        '
        Me.AdxRibbonButton161.Caption = "Average Daily Volume Last 4 Weeks"
        Me.AdxRibbonButton161.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton161.Id = "adxRibbonButton_29f393cddf6142499389aaf570c8746e"
        Me.AdxRibbonButton161.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton161.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton162
        '
        Me.AdxRibbonButton162.Caption = "Average Daily Volume Last 52 Weeks"
        Me.AdxRibbonButton162.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton162.Id = "adxRibbonButton_f776663c5dd94db4b18d57d24e7e0c14"
        Me.AdxRibbonButton162.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton162.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton163
        '
        Me.AdxRibbonButton163.Caption = "Average Daily Volume Last 6 Months"
        Me.AdxRibbonButton163.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton163.Id = "adxRibbonButton_64a786afee8e46c7a7579ab5b16a5e46"
        Me.AdxRibbonButton163.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton163.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton164
        '
        Me.AdxRibbonButton164.Caption = "Average Daily Volume Last Month"
        Me.AdxRibbonButton164.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton164.Id = "adxRibbonButton_489c94cbc4614208b3ac217b00980e96"
        Me.AdxRibbonButton164.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton164.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton165
        '
        Me.AdxRibbonButton165.Caption = "Average Daily Volume YTD"
        Me.AdxRibbonButton165.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton165.Id = "adxRibbonButton_9ab00b71eb7b455a87a4658c5cc2f204"
        Me.AdxRibbonButton165.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton165.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton166
        '
        Me.AdxRibbonButton166.Caption = "Daily Volume as Percent of 10 Day Average Volume"
        Me.AdxRibbonButton166.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton166.Id = "adxRibbonButton_0b30ebfa5949451198f9458ab0c48fdd"
        Me.AdxRibbonButton166.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton166.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton167
        '
        Me.AdxRibbonButton167.Caption = "Total Volume 1 Week"
        Me.AdxRibbonButton167.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton167.Id = "adxRibbonButton_a724979bf2af4516978fa6eb30ceb0d9"
        Me.AdxRibbonButton167.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton167.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton168
        '
        Me.AdxRibbonButton168.Caption = "Total Volume Last 10 Days"
        Me.AdxRibbonButton168.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton168.Id = "adxRibbonButton_e9b7156bd35b47cb8ed62a1e4a5ca21c"
        Me.AdxRibbonButton168.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton168.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton169
        '
        Me.AdxRibbonButton169.Caption = "Total Volume Last 12 Months"
        Me.AdxRibbonButton169.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton169.Id = "adxRibbonButton_fdfcbc65049243689844cd74ab78835e"
        Me.AdxRibbonButton169.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton169.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton170
        '
        Me.AdxRibbonButton170.Caption = "Total Volume Last 13 Weeks"
        Me.AdxRibbonButton170.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton170.Id = "adxRibbonButton_9024b3f662dd41458605ca4727008aa9"
        Me.AdxRibbonButton170.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton170.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton171
        '
        Me.AdxRibbonButton171.Caption = "Total Volume Last 2 weeks"
        Me.AdxRibbonButton171.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton171.Id = "adxRibbonButton_1dc485d4acd54909943a51e02b881e98"
        Me.AdxRibbonButton171.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton171.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton172
        '
        Me.AdxRibbonButton172.Caption = "Total Volume Last 20 Days"
        Me.AdxRibbonButton172.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton172.Id = "adxRibbonButton_bce361f93fd2423dae8b9193dee924f0"
        Me.AdxRibbonButton172.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton172.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton173
        '
        Me.AdxRibbonButton173.Caption = "Total Volume Last 26 Weeks"
        Me.AdxRibbonButton173.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton173.Id = "adxRibbonButton_f030061cb3ca42d29ee63a47e09b9040"
        Me.AdxRibbonButton173.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton173.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton174
        '
        Me.AdxRibbonButton174.Caption = "Total Volume Last 3 Months"
        Me.AdxRibbonButton174.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton174.Id = "adxRibbonButton_b2e5e5888115488caf3498e008f5744f"
        Me.AdxRibbonButton174.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton174.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton175
        '
        Me.AdxRibbonButton175.Caption = "Total Volume Last 4 Weeks"
        Me.AdxRibbonButton175.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton175.Id = "adxRibbonButton_70ec036539984aee8d58e841129240e0"
        Me.AdxRibbonButton175.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton175.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton176
        '
        Me.AdxRibbonButton176.Caption = "Total Volume Last 52 Weeks"
        Me.AdxRibbonButton176.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton176.Id = "adxRibbonButton_76d7c8e2d157431791bf5d50c5e6cfaa"
        Me.AdxRibbonButton176.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton176.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton177
        '
        Me.AdxRibbonButton177.Caption = "Total Volume Last 6 Months"
        Me.AdxRibbonButton177.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton177.Id = "adxRibbonButton_05b15f3da4e7432cbce89ad36c0a1cd5"
        Me.AdxRibbonButton177.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton177.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton178
        '
        Me.AdxRibbonButton178.Caption = "Total Volume Last 9 Months"
        Me.AdxRibbonButton178.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton178.Id = "adxRibbonButton_a0b7186fe436492eae7bc43e1efe2e16"
        Me.AdxRibbonButton178.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton178.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton179
        '
        Me.AdxRibbonButton179.Caption = "Total Volume YTD"
        Me.AdxRibbonButton179.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton179.Id = "adxRibbonButton_d7716d6b9494493fb9634253094bb35f"
        Me.AdxRibbonButton179.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton179.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton180
        '
        Me.AdxRibbonButton180.Caption = "Total Volume MTD"
        Me.AdxRibbonButton180.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton180.Id = "adxRibbonButton_aeb6a89462dd41f09ce72d7902c65313"
        Me.AdxRibbonButton180.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton180.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton181
        '
        Me.AdxRibbonButton181.Caption = "Weekly Volume as Percent of Shares Outstanding"
        Me.AdxRibbonButton181.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton181.Id = "adxRibbonButton_7bea3fe3297b467a884327399d0c2c81"
        Me.AdxRibbonButton181.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton181.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton182
        '
        Me.AdxRibbonButton182.Caption = "Average Daily Percent Volume Change 4 Weeks"
        Me.AdxRibbonButton182.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton182.Id = "adxRibbonButton_a0e015a4a01c422b804d9b3dcefea7b4"
        Me.AdxRibbonButton182.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton182.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu123
        '
        Me.AdxRibbonMenu123.Caption = "Close Price Statistics"
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton183)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton184)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton185)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton186)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton187)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton188)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton189)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton190)
        Me.AdxRibbonMenu123.Controls.Add(Me.AdxRibbonButton191)
        Me.AdxRibbonMenu123.Id = "adxRibbonMenu_1464a1e565fb49b2a71ba41136424def"
        Me.AdxRibbonMenu123.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu123.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton183
        '
        Me.AdxRibbonButton183.Caption = "Latest Close as Percent of 10 Day Average"
        Me.AdxRibbonButton183.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton183.Id = "adxRibbonButton_58cf19a4a0c44b5f9408912ca9657932"
        Me.AdxRibbonButton183.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton183.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton184
        '
        Me.AdxRibbonButton184.Caption = "Latest Close as Percent of 10 Week Average"
        Me.AdxRibbonButton184.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton184.Id = "adxRibbonButton_546a2dbf675e48bbb9412977b35eb434"
        Me.AdxRibbonButton184.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton184.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton185
        '
        Me.AdxRibbonButton185.Caption = "Latest Close as Percent of 200 Day Average"
        Me.AdxRibbonButton185.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton185.Id = "adxRibbonButton_252537fa2d3346db9e32b72c6dd16e3d"
        Me.AdxRibbonButton185.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton185.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton186
        '
        Me.AdxRibbonButton186.Caption = "Latest Close as Percent of 30 Week Average"
        Me.AdxRibbonButton186.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton186.Id = "adxRibbonButton_40ebb92bda4048e1bbd58583c685d80b"
        Me.AdxRibbonButton186.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton186.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton187
        '
        Me.AdxRibbonButton187.Caption = "Latest Close as Percent of 5 Day Average"
        Me.AdxRibbonButton187.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton187.Id = "adxRibbonButton_1e17cc14d621433881067b8db4f82c0c"
        Me.AdxRibbonButton187.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton187.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton188
        '
        Me.AdxRibbonButton188.Caption = "Latest Close as Percent of 5 Year Low"
        Me.AdxRibbonButton188.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton188.Id = "adxRibbonButton_37be79943d8c4b038972badd724233a9"
        Me.AdxRibbonButton188.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton188.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton189
        '
        Me.AdxRibbonButton189.Caption = "Latest Close as Percent of Year Low"
        Me.AdxRibbonButton189.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton189.Id = "adxRibbonButton_eecce6e410ca4eae85a2ce46897b47ef"
        Me.AdxRibbonButton189.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton189.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton190
        '
        Me.AdxRibbonButton190.Caption = "Latest Close as Percent of 52 Week High"
        Me.AdxRibbonButton190.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton190.Id = "adxRibbonButton_8402fe0cb79d40b7a4e6135c2ddbb808"
        Me.AdxRibbonButton190.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton190.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton191
        '
        Me.AdxRibbonButton191.Caption = "Latest Close as Percent of 52 Week Low"
        Me.AdxRibbonButton191.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton191.Id = "adxRibbonButton_049918c313374780ad4aec8245178a85"
        Me.AdxRibbonButton191.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton191.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu124
        '
        Me.AdxRibbonMenu124.Caption = "High Price Statistics"
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton192)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton193)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton194)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton195)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton196)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton197)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton198)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton199)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton200)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton201)
        Me.AdxRibbonMenu124.Controls.Add(Me.AdxRibbonButton202)
        Me.AdxRibbonMenu124.Id = "adxRibbonMenu_db75cb5bc34b4744ba523aec5fa26862"
        Me.AdxRibbonMenu124.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu124.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton192
        '
        Me.AdxRibbonButton192.Caption = "5 Year High Price"
        Me.AdxRibbonButton192.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton192.Id = "adxRibbonButton_91e376f613fd42398bf872212376079c"
        Me.AdxRibbonButton192.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton192.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton193
        '
        Me.AdxRibbonButton193.Caption = "Date of 52 Week High"
        Me.AdxRibbonButton193.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton193.Id = "adxRibbonButton_de382946a7cb4dab8d739dd7f7308d52"
        Me.AdxRibbonButton193.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton193.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton194
        '
        Me.AdxRibbonButton194.Caption = "High Price Last 13 Weeks"
        Me.AdxRibbonButton194.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton194.Id = "adxRibbonButton_f6a8ae2505b34f93951b58560e55ab75"
        Me.AdxRibbonButton194.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton194.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton195
        '
        Me.AdxRibbonButton195.Caption = "High Price Last 26 Weeks"
        Me.AdxRibbonButton195.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton195.Id = "adxRibbonButton_b1953671d9a64cdc87703c32f3476526"
        Me.AdxRibbonButton195.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton195.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton196
        '
        Me.AdxRibbonButton196.Caption = "High Price Last 3 Months"
        Me.AdxRibbonButton196.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton196.Id = "adxRibbonButton_da886e335f094dbdb9f24a057e0d490d"
        Me.AdxRibbonButton196.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton196.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton197
        '
        Me.AdxRibbonButton197.Caption = "High Price Last 4 Weeks"
        Me.AdxRibbonButton197.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton197.Id = "adxRibbonButton_9a9cf36d8ec046528bf56a45642c0ff3"
        Me.AdxRibbonButton197.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton197.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton198
        '
        Me.AdxRibbonButton198.Caption = "High Price Last 52 Weeks"
        Me.AdxRibbonButton198.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton198.Id = "adxRibbonButton_6d49a89e98c14e6b8d4d7faa754391f3"
        Me.AdxRibbonButton198.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton198.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton199
        '
        Me.AdxRibbonButton199.Caption = "High Price Last 6 Months"
        Me.AdxRibbonButton199.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton199.Id = "adxRibbonButton_d958197087f042a7b65f3fc736ec84d3"
        Me.AdxRibbonButton199.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton199.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton200
        '
        Me.AdxRibbonButton200.Caption = "High Price Last 9 Months"
        Me.AdxRibbonButton200.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton200.Id = "adxRibbonButton_ebcdd3888d3d442e83cdd7ef71cbda98"
        Me.AdxRibbonButton200.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton200.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton201
        '
        Me.AdxRibbonButton201.Caption = "High Price MTD"
        Me.AdxRibbonButton201.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton201.Id = "adxRibbonButton_18fa8a6817394966be4079bf9c941cbd"
        Me.AdxRibbonButton201.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton201.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton202
        '
        Me.AdxRibbonButton202.Caption = "High Price YTD"
        Me.AdxRibbonButton202.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton202.Id = "adxRibbonButton_319732435daa4254b212f0601728fdcd"
        Me.AdxRibbonButton202.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton202.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu125
        '
        Me.AdxRibbonMenu125.Caption = "Low Price Statistics"
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton203)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton204)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton205)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton206)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton207)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton208)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton209)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton210)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton211)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton212)
        Me.AdxRibbonMenu125.Controls.Add(Me.AdxRibbonButton213)
        Me.AdxRibbonMenu125.Id = "adxRibbonMenu_eafb329f820a4185b41d509087d9263a"
        Me.AdxRibbonMenu125.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu125.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton203
        '
        Me.AdxRibbonButton203.Caption = "5 Year Low Price"
        Me.AdxRibbonButton203.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton203.Id = "adxRibbonButton_bf50906a968b4718b0828f144b12fd9a"
        Me.AdxRibbonButton203.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton203.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton204
        '
        Me.AdxRibbonButton204.Caption = "Date of 52 Week Low"
        Me.AdxRibbonButton204.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton204.Id = "adxRibbonButton_38fa37834ee5440689e007bc8d46dccc"
        Me.AdxRibbonButton204.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton204.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton205
        '
        Me.AdxRibbonButton205.Caption = "Low Price Last 13 Weeks"
        Me.AdxRibbonButton205.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton205.Id = "adxRibbonButton_b9932e40e0844a5094c96b0c70dcdaad"
        Me.AdxRibbonButton205.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton205.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton206
        '
        Me.AdxRibbonButton206.Caption = "Low Price Last 26 Weeks"
        Me.AdxRibbonButton206.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton206.Id = "adxRibbonButton_3da0cac1b97643af9fa91705250a4096"
        Me.AdxRibbonButton206.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton206.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton207
        '
        Me.AdxRibbonButton207.Caption = "Low Price Last 3 Months"
        Me.AdxRibbonButton207.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton207.Id = "adxRibbonButton_a8eea81ccda0443c89aa3bb204114c76"
        Me.AdxRibbonButton207.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton207.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton208
        '
        Me.AdxRibbonButton208.Caption = "Low Price Last 4 Weeks"
        Me.AdxRibbonButton208.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton208.Id = "adxRibbonButton_c65bc90217624f02b3c84101a8403c61"
        Me.AdxRibbonButton208.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton208.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton209
        '
        Me.AdxRibbonButton209.Caption = "Low Price Last 52 Weeks"
        Me.AdxRibbonButton209.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton209.Id = "adxRibbonButton_2e278e8169854761b2ad12462133f619"
        Me.AdxRibbonButton209.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton209.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton210
        '
        Me.AdxRibbonButton210.Caption = "Low Price Last 6 Months"
        Me.AdxRibbonButton210.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton210.Id = "adxRibbonButton_8baa1c04c30a45a7ba528366e7658174"
        Me.AdxRibbonButton210.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton210.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton211
        '
        Me.AdxRibbonButton211.Caption = "Low Price Last 9 Months"
        Me.AdxRibbonButton211.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton211.Id = "adxRibbonButton_628f0dd5c81d4e57b88c08d0b583abe7"
        Me.AdxRibbonButton211.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton211.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton212
        '
        Me.AdxRibbonButton212.Caption = "Low Price MTD"
        Me.AdxRibbonButton212.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton212.Id = "adxRibbonButton_99d11adc46f6428295cce6abd959e458"
        Me.AdxRibbonButton212.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton212.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton213
        '
        Me.AdxRibbonButton213.Caption = "Low Price YTD"
        Me.AdxRibbonButton213.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton213.Id = "adxRibbonButton_e6707cbe579c4faa925a3177f6acb7ab"
        Me.AdxRibbonButton213.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton213.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu11
        '
        Me.AdxRibbonMenu11.Caption = "Company and Corporate Information"
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton119)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton1317)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton108)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton106)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton107)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton109)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton110)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton120)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton121)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton111)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton122)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton112)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton113)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton114)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton115)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton116)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton117)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton118)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton123)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton127)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton128)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton129)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton130)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton131)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton132)
        Me.AdxRibbonMenu11.Controls.Add(Me.AdxRibbonButton133)
        Me.AdxRibbonMenu11.Id = "adxRibbonMenu_cd1497e54589403aa7b2f58e2b850d59"
        Me.AdxRibbonMenu11.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu11.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton119
        '
        Me.AdxRibbonButton119.Caption = "Business Description"
        Me.AdxRibbonButton119.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton119.Id = "adxRibbonButton_dffd078d5709404384362d23e16544de"
        Me.AdxRibbonButton119.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton119.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1317
        '
        Me.AdxRibbonButton1317.Caption = "Chief Executive Officer"
        Me.AdxRibbonButton1317.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton1317.Id = "adxRibbonButton_210b528101f342e992e92743b62598a1"
        Me.AdxRibbonButton1317.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1317.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton108
        '
        Me.AdxRibbonButton108.Caption = "City"
        Me.AdxRibbonButton108.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton108.Id = "adxRibbonButton_0645cd9e664d47909cb509f4fa71a943"
        Me.AdxRibbonButton108.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton108.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton106
        '
        Me.AdxRibbonButton106.Caption = "Company Address - Line 1"
        Me.AdxRibbonButton106.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton106.Id = "adxRibbonButton_c9d8731cc1ca4c3886ff1a9dbe6dd718"
        Me.AdxRibbonButton106.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton106.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton107
        '
        Me.AdxRibbonButton107.Caption = "Company Address - Line 2"
        Me.AdxRibbonButton107.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton107.Id = "adxRibbonButton_1cb460a5d5d3414098e21953e36b4748"
        Me.AdxRibbonButton107.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton107.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton109
        '
        Me.AdxRibbonButton109.Caption = "Company Founded Date"
        Me.AdxRibbonButton109.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton109.Id = "adxRibbonButton_44210bc6696d48908a3f4740922a2bc8"
        Me.AdxRibbonButton109.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton109.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton110
        '
        Me.AdxRibbonButton110.Caption = "Company Name"
        Me.AdxRibbonButton110.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton110.Id = "adxRibbonButton_a1170af953644d5f88e1ad89a99ac5c4"
        Me.AdxRibbonButton110.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton110.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton120
        '
        Me.AdxRibbonButton120.Caption = "Corporate Location - Country"
        Me.AdxRibbonButton120.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton120.Id = "adxRibbonButton_dd3fa57930d040759c8947c20824a362"
        Me.AdxRibbonButton120.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton120.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton121
        '
        Me.AdxRibbonButton121.Caption = "Country of Domicile"
        Me.AdxRibbonButton121.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton121.Id = "adxRibbonButton_6dbf6446225a491ba666ab6eae0393fc"
        Me.AdxRibbonButton121.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton121.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton111
        '
        Me.AdxRibbonButton111.Caption = "Description"
        Me.AdxRibbonButton111.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton111.Id = "adxRibbonButton_fd325d063dd0489aa9c892706c2c80e5"
        Me.AdxRibbonButton111.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton111.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton122
        '
        Me.AdxRibbonButton122.Caption = "Fax Number"
        Me.AdxRibbonButton122.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton122.Id = "adxRibbonButton_46ca99c517eb47b8ab7a1fc51d11bbef"
        Me.AdxRibbonButton122.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton122.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton112
        '
        Me.AdxRibbonButton112.Caption = "Industry"
        Me.AdxRibbonButton112.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton112.Id = "adxRibbonButton_0c888ea9e60f48199e670603aba54cf3"
        Me.AdxRibbonButton112.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton112.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton113
        '
        Me.AdxRibbonButton113.Caption = "Industry Name"
        Me.AdxRibbonButton113.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton113.Id = "adxRibbonButton_8b381c6787a849e7917374abf2c0fe02"
        Me.AdxRibbonButton113.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton113.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton114
        '
        Me.AdxRibbonButton114.Caption = "Instrument Class"
        Me.AdxRibbonButton114.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton114.Id = "adxRibbonButton_6ba53a92cf4a454ca1d664b3431c3ca1"
        Me.AdxRibbonButton114.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton114.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton115
        '
        Me.AdxRibbonButton115.Caption = "Instrument Level Industry"
        Me.AdxRibbonButton115.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton115.Id = "adxRibbonButton_eedee44fa7794bf08753a6da3787dd00"
        Me.AdxRibbonButton115.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton115.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton116
        '
        Me.AdxRibbonButton116.Caption = "Instrument Level Sector"
        Me.AdxRibbonButton116.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton116.Id = "adxRibbonButton_9919edb461cd4a929970cb311a507630"
        Me.AdxRibbonButton116.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton116.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton117
        '
        Me.AdxRibbonButton117.Caption = "Investor Relations Email"
        Me.AdxRibbonButton117.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton117.Id = "adxRibbonButton_3e48f27ccee14885a2593863de4e109f"
        Me.AdxRibbonButton117.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton117.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton118
        '
        Me.AdxRibbonButton118.Caption = "ISO Country Code"
        Me.AdxRibbonButton118.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton118.Id = "adxRibbonButton_21efcdfda03744459d52e89d5024d5d4"
        Me.AdxRibbonButton118.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton118.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton123
        '
        Me.AdxRibbonButton123.Caption = "Number of Employees"
        Me.AdxRibbonButton123.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton123.Id = "adxRibbonButton_9f80b283bba148eaa1a45814e2a8db85"
        Me.AdxRibbonButton123.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton123.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton127
        '
        Me.AdxRibbonButton127.Caption = "Sector"
        Me.AdxRibbonButton127.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton127.Id = "adxRibbonButton_196c34b2b88149f3a054acaa5863d139"
        Me.AdxRibbonButton127.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton127.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton128
        '
        Me.AdxRibbonButton128.Caption = "Sector Name"
        Me.AdxRibbonButton128.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton128.Id = "adxRibbonButton_c730b6abc7554d54aa831c228d56547f"
        Me.AdxRibbonButton128.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton128.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton129
        '
        Me.AdxRibbonButton129.Caption = "SIC Code"
        Me.AdxRibbonButton129.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton129.Id = "adxRibbonButton_013750db377844bf90db48eb72238c7d"
        Me.AdxRibbonButton129.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton129.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton130
        '
        Me.AdxRibbonButton130.Caption = "State"
        Me.AdxRibbonButton130.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton130.Id = "adxRibbonButton_713fa2cfa80e48909563e42359741fc7"
        Me.AdxRibbonButton130.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton130.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton131
        '
        Me.AdxRibbonButton131.Caption = "State of Incorporation"
        Me.AdxRibbonButton131.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton131.Id = "adxRibbonButton_23aff5d1c21f4a12a13146ea215f2592"
        Me.AdxRibbonButton131.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton131.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton132
        '
        Me.AdxRibbonButton132.Caption = "Website"
        Me.AdxRibbonButton132.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton132.Id = "adxRibbonButton_fd1d27d25fca47829c0c696e41b6d761"
        Me.AdxRibbonButton132.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton132.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton133
        '
        Me.AdxRibbonButton133.Caption = "Zip Code"
        Me.AdxRibbonButton133.Description = "Availability: US and Intl Equity"
        Me.AdxRibbonButton133.Id = "adxRibbonButton_a83e82eb143142ad86f11ad8aaa04e2d"
        Me.AdxRibbonButton133.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton133.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu152
        '
        Me.AdxRibbonMenu152.Caption = "Other Asset Types"
        Me.AdxRibbonMenu152.Controls.Add(Me.AdxRibbonMenu153)
        Me.AdxRibbonMenu152.Controls.Add(Me.AdxRibbonMenu154)
        Me.AdxRibbonMenu152.Controls.Add(Me.AdxRibbonMenu155)
        Me.AdxRibbonMenu152.Id = "adxRibbonMenu_1555fa4e3f6b490a97540b8733148378"
        Me.AdxRibbonMenu152.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu152.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu153
        '
        Me.AdxRibbonMenu153.Caption = "Options"
        Me.AdxRibbonMenu153.Controls.Add(Me.AdxRibbonButton1648)
        Me.AdxRibbonMenu153.Controls.Add(Me.AdxRibbonButton1649)
        Me.AdxRibbonMenu153.Controls.Add(Me.AdxRibbonButton1650)
        Me.AdxRibbonMenu153.Controls.Add(Me.AdxRibbonButton1651)
        Me.AdxRibbonMenu153.Controls.Add(Me.AdxRibbonButton1652)
        Me.AdxRibbonMenu153.Controls.Add(Me.AdxRibbonButton1653)
        Me.AdxRibbonMenu153.Id = "adxRibbonMenu_fef105b4aec04d61950314de702808ea"
        Me.AdxRibbonMenu153.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu153.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1648
        '
        Me.AdxRibbonButton1648.Caption = "Implied Volatility"
        Me.AdxRibbonButton1648.Description = "Availability: Equity Options"
        Me.AdxRibbonButton1648.Id = "adxRibbonButton_91d14b8401404f218076df81831603f2"
        Me.AdxRibbonButton1648.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1648.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1649
        '
        Me.AdxRibbonButton1649.Caption = "Delta"
        Me.AdxRibbonButton1649.Description = "Availability: Equity Options"
        Me.AdxRibbonButton1649.Id = "adxRibbonButton_9a1be3bd8e044aac9af7781f407accb7"
        Me.AdxRibbonButton1649.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1649.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1650
        '
        Me.AdxRibbonButton1650.Caption = "Gamma"
        Me.AdxRibbonButton1650.Description = "Availability: Equity Options"
        Me.AdxRibbonButton1650.Id = "adxRibbonButton_a030255221a348d7be02e9781c1f4aaa"
        Me.AdxRibbonButton1650.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1650.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1651
        '
        Me.AdxRibbonButton1651.Caption = "Theta"
        Me.AdxRibbonButton1651.Description = "Availability: Equity Options"
        Me.AdxRibbonButton1651.Id = "adxRibbonButton_45d76e09ea3e4e1ba6ec5f17a10f79f1"
        Me.AdxRibbonButton1651.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1651.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1652
        '
        Me.AdxRibbonButton1652.Caption = "Rho"
        Me.AdxRibbonButton1652.Description = "Availability: Equity Options"
        Me.AdxRibbonButton1652.Id = "adxRibbonButton_29ea2b4cbe0c4e24b121c0fafaf9c7b6"
        Me.AdxRibbonButton1652.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1652.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1653
        '
        Me.AdxRibbonButton1653.Caption = "Vega"
        Me.AdxRibbonButton1653.Description = "Availability: Equity Options"
        Me.AdxRibbonButton1653.Id = "adxRibbonButton_b90086c0aade49ab8812118272393c8d"
        Me.AdxRibbonButton1653.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1653.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu154
        '
        Me.AdxRibbonMenu154.Caption = "Foreign Currency Pairs"
        Me.AdxRibbonMenu154.Controls.Add(Me.AdxRibbonButton1654)
        Me.AdxRibbonMenu154.Controls.Add(Me.AdxRibbonButton1655)
        Me.AdxRibbonMenu154.Controls.Add(Me.AdxRibbonButton1656)
        Me.AdxRibbonMenu154.Controls.Add(Me.AdxRibbonButton1657)
        Me.AdxRibbonMenu154.Controls.Add(Me.AdxRibbonButton1658)
        Me.AdxRibbonMenu154.Id = "adxRibbonMenu_85dc859fb8774b5fbcff05849631b34d"
        Me.AdxRibbonMenu154.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu154.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1654
        '
        Me.AdxRibbonButton1654.Caption = "24 hour high"
        Me.AdxRibbonButton1654.Description = "Availability: FX"
        Me.AdxRibbonButton1654.Id = "adxRibbonButton_92bd17592fb6403abcfdc30c68b45aba"
        Me.AdxRibbonButton1654.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1654.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1655
        '
        Me.AdxRibbonButton1655.Caption = "24 hour low"
        Me.AdxRibbonButton1655.Description = "Availability: FX"
        Me.AdxRibbonButton1655.Id = "adxRibbonButton_36247582177347bfabbeab2ca57cb456"
        Me.AdxRibbonButton1655.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1655.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1656
        '
        Me.AdxRibbonButton1656.Caption = "24 hour close"
        Me.AdxRibbonButton1656.Description = "Availability: FX"
        Me.AdxRibbonButton1656.Id = "adxRibbonButton_c588ff2c434c4d439330b2c8530ded0e"
        Me.AdxRibbonButton1656.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1656.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1657
        '
        Me.AdxRibbonButton1657.Caption = "24 hour open"
        Me.AdxRibbonButton1657.Description = "Availability: FX"
        Me.AdxRibbonButton1657.Id = "adxRibbonButton_11419442621049d19dfb0cff53745c24"
        Me.AdxRibbonButton1657.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1657.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1658
        '
        Me.AdxRibbonButton1658.Caption = "24 hour average"
        Me.AdxRibbonButton1658.Description = "Availability: FX"
        Me.AdxRibbonButton1658.Id = "adxRibbonButton_1ed4d86255e6449b957638b6571708d3"
        Me.AdxRibbonButton1658.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1658.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu155
        '
        Me.AdxRibbonMenu155.Caption = "Corporate Bonds"
        Me.AdxRibbonMenu155.Controls.Add(Me.AdxRibbonMenu156)
        Me.AdxRibbonMenu155.Controls.Add(Me.AdxRibbonMenu157)
        Me.AdxRibbonMenu155.Controls.Add(Me.AdxRibbonMenu158)
        Me.AdxRibbonMenu155.Controls.Add(Me.AdxRibbonMenu159)
        Me.AdxRibbonMenu155.Controls.Add(Me.AdxRibbonMenu160)
        Me.AdxRibbonMenu155.Id = "adxRibbonMenu_5846a5b6b2c84d039a45358215945430"
        Me.AdxRibbonMenu155.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu155.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu156
        '
        Me.AdxRibbonMenu156.Caption = "Convexity"
        Me.AdxRibbonMenu156.Controls.Add(Me.AdxRibbonButton1659)
        Me.AdxRibbonMenu156.Controls.Add(Me.AdxRibbonButton1660)
        Me.AdxRibbonMenu156.Controls.Add(Me.AdxRibbonButton1661)
        Me.AdxRibbonMenu156.Controls.Add(Me.AdxRibbonButton1662)
        Me.AdxRibbonMenu156.Controls.Add(Me.AdxRibbonButton1663)
        Me.AdxRibbonMenu156.Controls.Add(Me.AdxRibbonButton1664)
        Me.AdxRibbonMenu156.Id = "adxRibbonMenu_f5d4e20736994ed2bdb81bf83d8daecc"
        Me.AdxRibbonMenu156.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu156.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1659
        '
        Me.AdxRibbonButton1659.Caption = "Convexity to Maturity"
        Me.AdxRibbonButton1659.Description = "Availability: Corp Bonds"

    End Sub

End Class
