Imports AddinExpress.MSO
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()

        Me.AdxRibbonButton786.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton786.Description = "Availability: All"
        Me.AdxRibbonButton786.Id = "adxRibbonButton_bb7c616d1c5349bfa18d8acf3072cee6"
        Me.AdxRibbonButton786.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton786.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton787
        '
        Me.AdxRibbonButton787.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton787.Description = "Availability: All"
        Me.AdxRibbonButton787.Id = "adxRibbonButton_a38bb18e25bb42b29d0bc63bdf3dadc5"
        Me.AdxRibbonButton787.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton787.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton788
        '
        Me.AdxRibbonButton788.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton788.Description = "Availability: All"
        Me.AdxRibbonButton788.Id = "adxRibbonButton_ad4f125fa5174df9a92ca3beed1d6b56"
        Me.AdxRibbonButton788.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton788.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton789
        '
        Me.AdxRibbonButton789.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton789.Description = "Availability: All"
        Me.AdxRibbonButton789.Id = "adxRibbonButton_8560ae7bb5b14b3a84fa544bd8ce718b"
        Me.AdxRibbonButton789.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton789.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton790
        '
        Me.AdxRibbonButton790.Caption = "Population, Millions"
        Me.AdxRibbonButton790.Description = "Availability: All"
        Me.AdxRibbonButton790.Id = "adxRibbonButton_c5d0884fc5944e6abf26aa0a2c723b01"
        Me.AdxRibbonButton790.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton790.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton791
        '
        Me.AdxRibbonButton791.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton791.Description = "Availability: All"
        Me.AdxRibbonButton791.Id = "adxRibbonButton_e278c4f2d9c3423cbab954fe8b42defb"
        Me.AdxRibbonButton791.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton791.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton792
        '
        Me.AdxRibbonButton792.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton792.Description = "Availability: All"
        Me.AdxRibbonButton792.Id = "adxRibbonButton_e803bbf6271e4b87a77122d991ba7b46"
        Me.AdxRibbonButton792.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton792.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton793
        '
        Me.AdxRibbonButton793.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton793.Description = "Availability: All"
        Me.AdxRibbonButton793.Id = "adxRibbonButton_2103a36cf896456fac456fd4d9d134e4"
        Me.AdxRibbonButton793.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton793.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu41
        '
        Me.AdxRibbonMenu41.Caption = "United Kingdom"
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton794)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton795)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton796)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton797)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton798)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton799)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton801)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton800)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton802)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton803)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton804)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton805)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton806)
        Me.AdxRibbonMenu41.Controls.Add(Me.AdxRibbonButton807)
        Me.AdxRibbonMenu41.Id = "adxRibbonMenu_a0ac392696944de8bee330ccdf55d7df"
        Me.AdxRibbonMenu41.Image = 29
        Me.AdxRibbonMenu41.ImageList = Me.ImageList1
        Me.AdxRibbonMenu41.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu41.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton794
        '
        Me.AdxRibbonButton794.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton794.Description = "Availability: All"
        Me.AdxRibbonButton794.Id = "adxRibbonButton_aeec21f621b24d60861a190c09dea77e"
        Me.AdxRibbonButton794.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton794.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton795
        '
        Me.AdxRibbonButton795.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton795.Description = "Availability: All"
        Me.AdxRibbonButton795.Id = "adxRibbonButton_9997956c479f45758c010aeb41402622"
        Me.AdxRibbonButton795.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton795.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton796
        '
        Me.AdxRibbonButton796.Caption = "GDP Deflator"
        Me.AdxRibbonButton796.Description = "Availability: All"
        Me.AdxRibbonButton796.Id = "adxRibbonButton_842bf9dd2b014a4684ef51130d52837d"
        Me.AdxRibbonButton796.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton796.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton797
        '
        Me.AdxRibbonButton797.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton797.Description = "Availability: All"
        Me.AdxRibbonButton797.Id = "adxRibbonButton_bc06a3c1d43f481d92c9bfa2cae9b856"
        Me.AdxRibbonButton797.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton797.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton798
        '
        Me.AdxRibbonButton798.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton798.Description = "Availability: All"
        Me.AdxRibbonButton798.Id = "adxRibbonButton_e4731f62ccdf470d84bea56dc4fe23c8"
        Me.AdxRibbonButton798.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton798.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton799
        '
        Me.AdxRibbonButton799.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton799.Description = "Availability: All"
        Me.AdxRibbonButton799.Id = "adxRibbonButton_41a6497eedea43fa9a56554f1a9e240c"
        Me.AdxRibbonButton799.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton799.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton801
        '
        Me.AdxRibbonButton801.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton801.Description = "Availability: All"
        Me.AdxRibbonButton801.Id = "adxRibbonButton_d1f0880b9a8c40edbb2ac6db7ea7f3c9"
        Me.AdxRibbonButton801.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton801.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton800
        '
        Me.AdxRibbonButton800.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton800.Description = "Availability: All"
        Me.AdxRibbonButton800.Id = "adxRibbonButton_dc78081610cc49b9b1b9811b42732e6b"
        Me.AdxRibbonButton800.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton800.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton802
        '
        Me.AdxRibbonButton802.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton802.Description = "Availability: All"
        Me.AdxRibbonButton802.Id = "adxRibbonButton_326798156f2d47ce93463eccefa22ce7"
        Me.AdxRibbonButton802.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton802.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton803
        '
        Me.AdxRibbonButton803.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton803.Description = "Availability: All"
        Me.AdxRibbonButton803.Id = "adxRibbonButton_97acf78e3353479db43f09cd66c109c2"
        Me.AdxRibbonButton803.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton803.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton804
        '
        Me.AdxRibbonButton804.Caption = "Population, Millions"
        Me.AdxRibbonButton804.Description = "Availability: All"
        Me.AdxRibbonButton804.Id = "adxRibbonButton_d5bc6d258b6543dc9d4142421c40d8bf"
        Me.AdxRibbonButton804.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton804.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton805
        '
        Me.AdxRibbonButton805.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton805.Description = "Availability: All"
        Me.AdxRibbonButton805.Id = "adxRibbonButton_a18651af8f824ba1b5fdedb1b0756cb4"
        Me.AdxRibbonButton805.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton805.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton806
        '
        Me.AdxRibbonButton806.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton806.Description = "Availability: All"
        Me.AdxRibbonButton806.Id = "adxRibbonButton_d66ddf216c1442b4a5ed18dfe390c511"
        Me.AdxRibbonButton806.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton806.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton807
        '
        Me.AdxRibbonButton807.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton807.Description = "Availability: All"
        Me.AdxRibbonButton807.Id = "adxRibbonButton_a2c767ebb7bd4b8baf4709a2b01fdd60"
        Me.AdxRibbonButton807.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton807.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu42
        '
        Me.AdxRibbonMenu42.Caption = "United States"
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton808)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton809)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton810)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton811)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton812)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton813)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton814)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton815)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton816)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton817)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton818)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton819)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton820)
        Me.AdxRibbonMenu42.Controls.Add(Me.AdxRibbonButton821)
        Me.AdxRibbonMenu42.Id = "adxRibbonMenu_4e02ae41047844edbf333d6c7fad94aa"
        Me.AdxRibbonMenu42.Image = 28
        Me.AdxRibbonMenu42.ImageList = Me.ImageList1
        Me.AdxRibbonMenu42.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu42.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton808
        '
        Me.AdxRibbonButton808.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton808.Description = "Availability: All"
        Me.AdxRibbonButton808.Id = "adxRibbonButton_78715b88217547e9aff9a39f2495e8fe"
        Me.AdxRibbonButton808.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton808.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton809
        '
        Me.AdxRibbonButton809.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton809.Description = "Availability: All"
        Me.AdxRibbonButton809.Id = "adxRibbonButton_132f0aebd5f345ca951b16d6afbad4ab"
        Me.AdxRibbonButton809.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton809.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton810
        '
        Me.AdxRibbonButton810.Caption = "GDP Deflator"
        Me.AdxRibbonButton810.Description = "Availability: All"
        Me.AdxRibbonButton810.Id = "adxRibbonButton_195ecf8beba24081afd67f3a91fa11d6"
        Me.AdxRibbonButton810.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton810.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton811
        '
        Me.AdxRibbonButton811.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton811.Description = "Availability: All"
        Me.AdxRibbonButton811.Id = "adxRibbonButton_2e437efd9a2446e0922e35572600788a"
        Me.AdxRibbonButton811.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton811.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton812
        '
        Me.AdxRibbonButton812.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton812.Description = "Availability: All"
        Me.AdxRibbonButton812.Id = "adxRibbonButton_fb088666c1fc45eba5ef86138f1bb792"
        Me.AdxRibbonButton812.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton812.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton813
        '
        Me.AdxRibbonButton813.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton813.Description = "Availability: All"
        Me.AdxRibbonButton813.Id = "adxRibbonButton_26dad00b1fe140c7905a98d633d5222e"
        Me.AdxRibbonButton813.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton813.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton814
        '
        Me.AdxRibbonButton814.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton814.Description = "Availability: All"
        Me.AdxRibbonButton814.Id = "adxRibbonButton_af018111a59a467da7e54e32d4ac29f9"
        Me.AdxRibbonButton814.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton814.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton815
        '
        Me.AdxRibbonButton815.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton815.Description = "Availability: All"
        Me.AdxRibbonButton815.Id = "adxRibbonButton_25e28ac917594e5d9ff9ecc12be30566"
        Me.AdxRibbonButton815.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton815.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton816
        '
        Me.AdxRibbonButton816.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton816.Description = "Availability: All"
        Me.AdxRibbonButton816.Id = "adxRibbonButton_5308b01ea12d43b5abcedbfc95f53021"
        Me.AdxRibbonButton816.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton816.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton817
        '
        Me.AdxRibbonButton817.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton817.Description = "Availability: All"
        Me.AdxRibbonButton817.Id = "adxRibbonButton_1f6872a3e000434ba82c9a942f442bd1"
        Me.AdxRibbonButton817.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton817.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton818
        '
        Me.AdxRibbonButton818.Caption = "Population, Millions"
        Me.AdxRibbonButton818.Description = "Availability: All"
        Me.AdxRibbonButton818.Id = "adxRibbonButton_6102bfdac9c545368df55fdb5c3e0a6d"
        Me.AdxRibbonButton818.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton818.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton819
        '
        Me.AdxRibbonButton819.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton819.Description = "Availability: All"
        Me.AdxRibbonButton819.Id = "adxRibbonButton_d2c90df6bf6b4a29981b5b6cb4e02af2"
        Me.AdxRibbonButton819.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton819.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton820
        '
        Me.AdxRibbonButton820.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton820.Description = "Availability: All"
        Me.AdxRibbonButton820.Id = "adxRibbonButton_c823a61c72434e62a87f618ac0ab595f"
        Me.AdxRibbonButton820.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton820.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton821
        '
        Me.AdxRibbonButton821.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton821.Description = "Availability: All"
        Me.AdxRibbonButton821.Id = "adxRibbonButton_49db9cb8ce3c4001b785478eec8e6a71"
        Me.AdxRibbonButton821.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton821.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu56
        '
        Me.AdxRibbonMenu56.Caption = "Institute of Supply Chain Management"
        Me.AdxRibbonMenu56.Controls.Add(Me.AdxRibbonButton911)
        Me.AdxRibbonMenu56.Controls.Add(Me.AdxRibbonButton912)
        Me.AdxRibbonMenu56.Controls.Add(Me.AdxRibbonButton913)
        Me.AdxRibbonMenu56.Controls.Add(Me.AdxRibbonButton914)
        Me.AdxRibbonMenu56.Controls.Add(Me.AdxRibbonButton915)
        Me.AdxRibbonMenu56.Controls.Add(Me.AdxRibbonButton916)
        Me.AdxRibbonMenu56.Controls.Add(Me.AdxRibbonButton917)
        Me.AdxRibbonMenu56.Id = "adxRibbonMenu_43984902c65441f9a746f3a9f4a701d1"
        Me.AdxRibbonMenu56.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu56.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton911
        '
        Me.AdxRibbonButton911.Caption = "MANUFACTURING EMPLOYMENT INDEX"
        Me.AdxRibbonButton911.Description = "Availability: All"
        Me.AdxRibbonButton911.Id = "adxRibbonButton_4639c25565fe4436b3eeeb9074db7347"
        Me.AdxRibbonButton911.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton911.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton912
        '
        Me.AdxRibbonButton912.Caption = "MANUFACTURING IMPORTS INDEX"
        Me.AdxRibbonButton912.Description = "Availability: All"
        Me.AdxRibbonButton912.Id = "adxRibbonButton_6d8dd56bdd9a4f09aabfdbf214cdb070"
        Me.AdxRibbonButton912.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton912.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton913
        '
        Me.AdxRibbonButton913.Caption = "MANUFACTURING PRICES INDEX"
        Me.AdxRibbonButton913.Description = "Availability: All"
        Me.AdxRibbonButton913.Id = "adxRibbonButton_520946b019c9435ab464fb0c0e150b60"
        Me.AdxRibbonButton913.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton913.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton914
        '
        Me.AdxRibbonButton914.Caption = "NMI NON-MANUFACTURING INDEX"
        Me.AdxRibbonButton914.Description = "Availability: All"
        Me.AdxRibbonButton914.Id = "adxRibbonButton_3c5e4dabdfde49bfb11f1d55d2ad5a10"
        Me.AdxRibbonButton914.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton914.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton915
        '
        Me.AdxRibbonButton915.Caption = "NON-MANUFACTURING EMPLOYMENT INDEX"
        Me.AdxRibbonButton915.Description = "Availability: All"
        Me.AdxRibbonButton915.Id = "adxRibbonButton_34704d39f072428586c048145ef75de7"
        Me.AdxRibbonButton915.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton915.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton916
        '
        Me.AdxRibbonButton916.Caption = "NON-MANUFACTURING PRICES INDEX"
        Me.AdxRibbonButton916.Description = "Availability: All"
        Me.AdxRibbonButton916.Id = "adxRibbonButton_081a12754fc04b52984ee0afa34be8a1"
        Me.AdxRibbonButton916.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton916.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton917
        '
        Me.AdxRibbonButton917.Caption = "PMI COMPOSITE INDEX"
        Me.AdxRibbonButton917.Description = "Availability: All"
        Me.AdxRibbonButton917.Id = "adxRibbonButton_b6eaf56cab524635b014a48070be8a78"
        Me.AdxRibbonButton917.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton917.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu57
        '
        Me.AdxRibbonMenu57.Caption = "Merrill Lynch Data"
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton918)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton919)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton920)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton921)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton922)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton923)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton924)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton925)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton926)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton927)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton928)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton929)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton930)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton931)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton932)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton933)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton934)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton935)
        Me.AdxRibbonMenu57.Controls.Add(Me.AdxRibbonButton936)
        Me.AdxRibbonMenu57.Id = "adxRibbonMenu_e7c7d8bb590f4d74abeac775afa10bbb"
        Me.AdxRibbonMenu57.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu57.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton918
        '
        Me.AdxRibbonButton918.Caption = "EMERGING MARKETS CORPORATE BOND TOTAL RETURN INDEX"
        Me.AdxRibbonButton918.Description = "Availability: All"
        Me.AdxRibbonButton918.Id = "adxRibbonButton_0b82f3664f08466b9ed8c83342d10af7"
        Me.AdxRibbonButton918.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton918.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton919
        '
        Me.AdxRibbonButton919.Caption = "EMERGING MARKETS HIGH GRADE CORPORATE BOND INDEX YIELD"
        Me.AdxRibbonButton919.Description = "Availability: All"
        Me.AdxRibbonButton919.Id = "adxRibbonButton_f37996fb72c94a16a1608c73f441bb8d"
        Me.AdxRibbonButton919.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton919.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton920
        '
        Me.AdxRibbonButton920.Caption = "EURO EMERGING MARKETS CORPORATE BOND INDEX (YIELD)"
        Me.AdxRibbonButton920.Description = "Availability: All"
        Me.AdxRibbonButton920.Id = "adxRibbonButton_ab2831c63fa44f53adf21b460f504547"
        Me.AdxRibbonButton920.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton920.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton921
        '
        Me.AdxRibbonButton921.Caption = "EUROPE/MIDDLE EAST/AFRICA (EMEA) CORPORATE BOND TOTAL RETURN INDEX"
        Me.AdxRibbonButton921.Description = "Availability: All"
        Me.AdxRibbonButton921.Id = "adxRibbonButton_3c4d62372d0b4468a919e8bb249d02b9"
        Me.AdxRibbonButton921.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton921.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton922
        '
        Me.AdxRibbonButton922.Caption = "IG EMERGING MARKETS CORPORATE BOND TOTAL RETURN INDEX"
        Me.AdxRibbonButton922.Description = "Availability: All"
        Me.AdxRibbonButton922.Id = "adxRibbonButton_db7d101a1af44dadb9f8851b306edcf4"
        Me.AdxRibbonButton922.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton922.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton923
        '
        Me.AdxRibbonButton923.Caption = "US AA BOND INDEX YIELD"
        Me.AdxRibbonButton923.Description = "Availability: All"
        Me.AdxRibbonButton923.Id = "adxRibbonButton_48c81e0d685c4fffa1c25dc9b7b4049c"
        Me.AdxRibbonButton923.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton923.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton924
        '
        Me.AdxRibbonButton924.Caption = "US AA RATED TOTAL RETURN INDEX"
        Me.AdxRibbonButton924.Description = "Availability: All"
        Me.AdxRibbonButton924.Id = "adxRibbonButton_cf0daff59212445e9dcd789f9f9eb93b"
        Me.AdxRibbonButton924.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton924.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton925
        '
        Me.AdxRibbonButton925.Caption = "US AAA CORPORATE BOND TOTAL RETURN INDEX"
        Me.AdxRibbonButton925.Description = "Availability: All"
        Me.AdxRibbonButton925.Id = "adxRibbonButton_1e65af1b00184f329d3c4c88053dfd4c"
        Me.AdxRibbonButton925.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton925.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton926
        '
        Me.AdxRibbonButton926.Caption = "US AAA RATED BOND INDEX (YIELD)"
        Me.AdxRibbonButton926.Description = "Availability: All"
        Me.AdxRibbonButton926.Id = "adxRibbonButton_769685e0e99c47298489eda0c76a7a5c"
        Me.AdxRibbonButton926.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton926.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton927
        '
        Me.AdxRibbonButton927.Caption = "US B CORPORATE BOND TOTAL RETURN INDEX"
        Me.AdxRibbonButton927.Description = "Availability: All"
        Me.AdxRibbonButton927.Id = "adxRibbonButton_c4021a36201048e98fb6b2bcdbdcbd80"
        Me.AdxRibbonButton927.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton927.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton928
        '
        Me.AdxRibbonButton928.Caption = "US B RATED CORPORATE BOND INDEX (YIELD)"
        Me.AdxRibbonButton928.Description = "Availability: All"
        Me.AdxRibbonButton928.Id = "adxRibbonButton_30b6dd424c354a04a74c1ec278a07df9"
        Me.AdxRibbonButton928.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton928.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton929
        '
        Me.AdxRibbonButton929.Caption = "US BB BOND TOTAL RETURN INDEX"
        Me.AdxRibbonButton929.Description = "Availability: All"
        Me.AdxRibbonButton929.Id = "adxRibbonButton_562eb7fb86f6417f88155b1b68c20807"
        Me.AdxRibbonButton929.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton929.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton930
        '
        Me.AdxRibbonButton930.Caption = "US BBB BOND INDEX (YIELD)"
        Me.AdxRibbonButton930.Description = "Availability: All"
        Me.AdxRibbonButton930.Id = "adxRibbonButton_fda1d3beb3994e11a3918a11aacc1aba"
        Me.AdxRibbonButton930.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton930.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton931
        '
        Me.AdxRibbonButton931.Caption = "US CCC BOND TOTAL RETURN INDEX"
        Me.AdxRibbonButton931.Description = "Availability: All"
        Me.AdxRibbonButton931.Id = "adxRibbonButton_ded784ba25444bb3ba36ecaf15d9ecc5"
        Me.AdxRibbonButton931.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton931.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton932
        '
        Me.AdxRibbonButton932.Caption = "US CCC-RATED BOND INDEX YIELD"
        Me.AdxRibbonButton932.Description = "Availability: All"
        Me.AdxRibbonButton932.Id = "adxRibbonButton_fcb1d53529134477bd5697e8bf0cff86"
        Me.AdxRibbonButton932.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton932.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton933
        '
        Me.AdxRibbonButton933.Caption = "US CORPORATE BBB TOTAL RETURN INDEX"
        Me.AdxRibbonButton933.Description = "Availability: All"
        Me.AdxRibbonButton933.Id = "adxRibbonButton_cd06e538d99a4244830a90601201a27d"
        Me.AdxRibbonButton933.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton933.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton934
        '
        Me.AdxRibbonButton934.Caption = "US CORPORATE BOND A RATED INDEX (YIELD)"
        Me.AdxRibbonButton934.Description = "Availability: All"
        Me.AdxRibbonButton934.Id = "adxRibbonButton_5a7f05f161d84c26acaecc4b04da327e"
        Me.AdxRibbonButton934.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton934.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton935
        '
        Me.AdxRibbonButton935.Caption = "US CORPORATE BONDS TOTAL RETURN INDEX"
        Me.AdxRibbonButton935.Description = "Availability: All"
        Me.AdxRibbonButton935.Id = "adxRibbonButton_fd78055c3ba342bba89117d403f1611e"
        Me.AdxRibbonButton935.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton935.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton936
        '
        Me.AdxRibbonButton936.Caption = "US HIGH YIELD CORPORATE BOND INDEX (YIELD)"
        Me.AdxRibbonButton936.Description = "Availability: All"
        Me.AdxRibbonButton936.Id = "adxRibbonButton_96a689ecc19e481aac262b372c4b8b91"
        Me.AdxRibbonButton936.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton936.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu48
        '
        Me.AdxRibbonMenu48.Caption = "National Home Builders Association"
        Me.AdxRibbonMenu48.Controls.Add(Me.AdxRibbonButton937)
        Me.AdxRibbonMenu48.Controls.Add(Me.AdxRibbonButton938)
        Me.AdxRibbonMenu48.Controls.Add(Me.AdxRibbonButton939)
        Me.AdxRibbonMenu48.Controls.Add(Me.AdxRibbonButton940)
        Me.AdxRibbonMenu48.Controls.Add(Me.AdxRibbonButton941)
        Me.AdxRibbonMenu48.Controls.Add(Me.AdxRibbonButton942)
        Me.AdxRibbonMenu48.Controls.Add(Me.AdxRibbonButton943)
        Me.AdxRibbonMenu48.Id = "adxRibbonMenu_9e2370d6de7a472b8b91fc167d3f4a1a"
        Me.AdxRibbonMenu48.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu48.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton937
        '
        Me.AdxRibbonButton937.Caption = "HOUSING OPPORTUNITY INDEX, MEDIAN PRICE & INTEREST RATES"
        Me.AdxRibbonButton937.Description = "Availability: All"
        Me.AdxRibbonButton937.Id = "adxRibbonButton_ef1f2a5e18c74dd8987103d3b94679b4"
        Me.AdxRibbonButton937.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton937.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton938
        '
        Me.AdxRibbonButton938.Caption = "HOUSING'S CONTRIBUTIONS TO GDP / GDP / GROSS PRIVATE DOMESTIC INVESTMENT"
        Me.AdxRibbonButton938.Description = "Availability: All"
        Me.AdxRibbonButton938.Id = "adxRibbonButton_193391217fc144aabee68463f3568be2"
        Me.AdxRibbonButton938.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton938.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton939
        '
        Me.AdxRibbonButton939.Caption = "HOUSING'S CONTRIBUTIONS TO GDP / GDP / HOUSING SERVICES"
        Me.AdxRibbonButton939.Description = "Availability: All"
        Me.AdxRibbonButton939.Id = "adxRibbonButton_1c2b66475564461cb397d63841797fa9"
        Me.AdxRibbonButton939.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton939.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton940
        '
        Me.AdxRibbonButton940.Caption = "HOUSING'S CONTRIBUTIONS TO GDP / GROSS DOMESTIC PRODUCT"
        Me.AdxRibbonButton940.Description = "Availability: All"
        Me.AdxRibbonButton940.Id = "adxRibbonButton_19929575839b4f7aad6e560d7c097041"
        Me.AdxRibbonButton940.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton940.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton941
        '
        Me.AdxRibbonButton941.Caption = "NAHB / WELLS FARGO NATIONAL HOUSING MARKET INDEX"
        Me.AdxRibbonButton941.Description = "Availability: All"
        Me.AdxRibbonButton941.Id = "adxRibbonButton_eecda06e6fb948198cbfe3d911692f47"
        Me.AdxRibbonButton941.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton941.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton942
        '
        Me.AdxRibbonButton942.Caption = "U.S. HOUSING ACTIVITY AND FORECAST"
        Me.AdxRibbonButton942.Description = "Availability: All"
        Me.AdxRibbonButton942.Id = "adxRibbonButton_4a4da850d5224fe7a8d2b5aff501c64f"
        Me.AdxRibbonButton942.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton942.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton943
        '
        Me.AdxRibbonButton943.Caption = "U.S. INTEREST RATES AND FORECAST"
        Me.AdxRibbonButton943.Description = "Availability: All"
        Me.AdxRibbonButton943.Id = "adxRibbonButton_3841f532b3674679a72a6064a1de6cdb"
        Me.AdxRibbonButton943.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton943.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu58
        '
        Me.AdxRibbonMenu58.Caption = "Renaissance Research"
        Me.AdxRibbonMenu58.Controls.Add(Me.AdxRibbonButton944)
        Me.AdxRibbonMenu58.Controls.Add(Me.AdxRibbonButton945)
        Me.AdxRibbonMenu58.Controls.Add(Me.AdxRibbonButton946)
        Me.AdxRibbonMenu58.Controls.Add(Me.AdxRibbonButton947)
        Me.AdxRibbonMenu58.Id = "adxRibbonMenu_d9ae8bb9df6c4fd09a74b8daf7baebb7"
        Me.AdxRibbonMenu58.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu58.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton944
        '
        Me.AdxRibbonButton944.Caption = "U.S. IPO WITHDRAWALS"
        Me.AdxRibbonButton944.Description = "Availability: All"
        Me.AdxRibbonButton944.Id = "adxRibbonButton_d06fe39d153947c5a82542e696015c6a"
        Me.AdxRibbonButton944.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton944.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton945
        '
        Me.AdxRibbonButton945.Caption = "U.S. IPO PRICINGS"
        Me.AdxRibbonButton945.Description = "Availability: All"
        Me.AdxRibbonButton945.Id = "adxRibbonButton_56ead8df0ae54088a836409222b41e14"
        Me.AdxRibbonButton945.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton945.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton946
        '
        Me.AdxRibbonButton946.Caption = "U.S. IPO FILINGS"
        Me.AdxRibbonButton946.Description = "Availability: All"
        Me.AdxRibbonButton946.Id = "adxRibbonButton_50ae6e57048e4bea81538f5865ce691d"
        Me.AdxRibbonButton946.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton946.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton947
        '
        Me.AdxRibbonButton947.Caption = "U.S. IPO PROCEEDS"
        Me.AdxRibbonButton947.Description = "Availability: All"
        Me.AdxRibbonButton947.Id = "adxRibbonButton_b9d0460e0a0d40009d49624db6cba627"
        Me.AdxRibbonButton947.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton947.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu54
        '
        Me.AdxRibbonMenu54.Caption = "Unicorn Research"
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton948)
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton949)
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton950)
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton951)
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton952)
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton953)
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton954)
        Me.AdxRibbonMenu54.Controls.Add(Me.AdxRibbonButton955)
        Me.AdxRibbonMenu54.Id = "adxRibbonMenu_fb61ab676ac14934bb43b66bfffc97c9"
        Me.AdxRibbonMenu54.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu54.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton948
        '
        Me.AdxRibbonButton948.Caption = "NUMBER OF STOCKS MAKING 52-WEEK HIGHS"
        Me.AdxRibbonButton948.Description = "Availability: All"
        Me.AdxRibbonButton948.Id = "adxRibbonButton_87d09ae9c66d4461b91d4ba7019302b1"
        Me.AdxRibbonButton948.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton948.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton949
        '
        Me.AdxRibbonButton949.Caption = "NUMBER OF STOCKS MAKING 52-WEEK LOWS"
        Me.AdxRibbonButton949.Description = "Availability: All"
        Me.AdxRibbonButton949.Id = "adxRibbonButton_140b621f80224ac584b24ee6651ce801"
        Me.AdxRibbonButton949.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton949.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton950
        '
        Me.AdxRibbonButton950.Caption = "NUMBER OF STOCKS WITH PRICES ADVANCING"
        Me.AdxRibbonButton950.Description = "Availability: All"
        Me.AdxRibbonButton950.Id = "adxRibbonButton_18643485c1d14e2da0ae78334880c6ee"
        Me.AdxRibbonButton950.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton950.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton951
        '
        Me.AdxRibbonButton951.Caption = "NUMBER OF STOCKS WITH PRICES DECLINING"
        Me.AdxRibbonButton951.Description = "Availability: All"
        Me.AdxRibbonButton951.Id = "adxRibbonButton_a18b83ae9ab040aa95fd18c1817ddaf1"
        Me.AdxRibbonButton951.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton951.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton952
        '
        Me.AdxRibbonButton952.Caption = "NUMBER OF STOCKS WITH PRICES UNCHANGED"
        Me.AdxRibbonButton952.Description = "Availability: All"
        Me.AdxRibbonButton952.Id = "adxRibbonButton_73af60ab6be34a8f98a2c4cf71e3f32d"
        Me.AdxRibbonButton952.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton952.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton953
        '
        Me.AdxRibbonButton953.Caption = "VOLUME OF STOCKS WITH PRICES ADVANCING"
        Me.AdxRibbonButton953.Description = "Availability: All"
        Me.AdxRibbonButton953.Id = "adxRibbonButton_62946e5d77a84f789cb68d16377cbd87"
        Me.AdxRibbonButton953.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton953.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton954
        '
        Me.AdxRibbonButton954.Caption = "VOLUME OF STOCKS WITH PRICES DECLINING"
        Me.AdxRibbonButton954.Description = "Availability: All"
        Me.AdxRibbonButton954.Id = "adxRibbonButton_a93a2b0952414e31bf721ab03803ae71"
        Me.AdxRibbonButton954.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton954.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton955
        '
        Me.AdxRibbonButton955.Caption = "VOLUME OF STOCKS WITH PRICES UNCHANGED"
        Me.AdxRibbonButton955.Description = "Availability: All"
        Me.AdxRibbonButton955.Id = "adxRibbonButton_8001cf61f40349348bc9efd1f697caf2"
        Me.AdxRibbonButton955.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton955.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu50
        '
        Me.AdxRibbonMenu50.Caption = "Yale Economics"
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton956)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton957)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton958)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton959)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton960)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton961)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton962)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton963)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton964)
        Me.AdxRibbonMenu50.Controls.Add(Me.AdxRibbonButton965)
        Me.AdxRibbonMenu50.Id = "adxRibbonMenu_838e5791262f46528bb0574efbcf0d87"
        Me.AdxRibbonMenu50.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu50.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton956
        '
        Me.AdxRibbonButton956.Caption = "STOCK MARKET CONFIDENCE INDICES - UNITED STATES VALUATION INDEX DATA - INSTITUTI" & _
    "ONAL"
        Me.AdxRibbonButton956.Description = "Availability: All"
        Me.AdxRibbonButton956.Id = "adxRibbonButton_2a1e5e145db1475eac15db2b155b1b7a"
        Me.AdxRibbonButton956.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton956.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton957
        '
        Me.AdxRibbonButton957.Caption = "STOCK MARKET CONFIDENCE INDICES - UNITED STATES CRASH INDEX DATA - INSTITUTIONAL"
        Me.AdxRibbonButton957.Description = "Availability: All"
        Me.AdxRibbonButton957.Id = "adxRibbonButton_55f6b7d46d574d5e9fff58344ce99e50"
        Me.AdxRibbonButton957.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton957.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton958
        '
        Me.AdxRibbonButton958.Caption = "STOCK MARKET CONFIDENCE INDICES - UNITED STATES BUY INDEX DATA - INSTITUTIONAL"
        Me.AdxRibbonButton958.Description = "Availability: All"
        Me.AdxRibbonButton958.Id = "adxRibbonButton_4c82f8fce06048979b39060e1ab61726"
        Me.AdxRibbonButton958.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton958.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton959
        '
        Me.AdxRibbonButton959.Caption = "STOCK MARKET CONFIDENCE INDICES - UNITED STATES ONE YEAR INDEX DATA - INSTITUTIO" & _
    "NAL"
        Me.AdxRibbonButton959.Description = "Availability: All"
        Me.AdxRibbonButton959.Id = "adxRibbonButton_f7a0bce0497946fda1a1056c054e8487"
        Me.AdxRibbonButton959.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton959.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton960
        '
        Me.AdxRibbonButton960.Caption = "U.S. STOCK PRICE DATA; REALD S&P DIVIDENDS"
        Me.AdxRibbonButton960.Description = "Availability: All"
        Me.AdxRibbonButton960.Id = "adxRibbonButton_cb0a328a564d460794af61cc50c60a50"
        Me.AdxRibbonButton960.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton960.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton961
        '
        Me.AdxRibbonButton961.Caption = "U.S. STOCK PRICE DATA; REAL ONE-YEAR INTEREST RATE"
        Me.AdxRibbonButton961.Description = "Availability: All"
        Me.AdxRibbonButton961.Id = "adxRibbonButton_f777b0d30bb64b9ba2e178ece9235c6a"
        Me.AdxRibbonButton961.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton961.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton962
        '
        Me.AdxRibbonButton962.Caption = "U.S. STOCK PRICE DATA; LONG GOVERNMENT BOND YIELD"
        Me.AdxRibbonButton962.Description = "Availability: All"
        Me.AdxRibbonButton962.Id = "adxRibbonButton_452606d82d484eabb95b06adcea123e0"
        Me.AdxRibbonButton962.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton962.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton963
        '
        Me.AdxRibbonButton963.Caption = "HISTORICAL HOUSING MARKET DATA - REAL HOME PRICE INDEX"
        Me.AdxRibbonButton963.Description = "Availability: All"
        Me.AdxRibbonButton963.Id = "adxRibbonButton_0fcc7ac8dea641518e0bf9ae11c50264"
        Me.AdxRibbonButton963.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton963.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton964
        '
        Me.AdxRibbonButton964.Caption = "HISTORICAL HOUSING MARKET DATA - CONSUMER PRICE INDEX (QUARTERLY)"
        Me.AdxRibbonButton964.Description = "Availability: All"
        Me.AdxRibbonButton964.Id = "adxRibbonButton_eed1067471c94b2daac8311a7877dee5"
        Me.AdxRibbonButton964.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton964.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton965
        '
        Me.AdxRibbonButton965.Caption = "HISTORICAL HOUSING MARKET DATA - CONSUMER PRICE INDEX (ANNUAL)"
        Me.AdxRibbonButton965.Description = "Availability: All"
        Me.AdxRibbonButton965.Id = "adxRibbonButton_2a08e6b36b804584a2543108e6399b3e"
        Me.AdxRibbonButton965.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton965.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu74
        '
        Me.AdxRibbonMenu74.Caption = "World Bank Data"
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu75)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu76)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu77)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu78)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu79)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu80)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu81)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu82)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu83)
        Me.AdxRibbonMenu74.Controls.Add(Me.AdxRibbonMenu84)
        Me.AdxRibbonMenu74.Id = "adxRibbonMenu_a1017f74698d4099ba7a2eb2d0543dad"
        Me.AdxRibbonMenu74.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu74.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu75
        '
        Me.AdxRibbonMenu75.Caption = "Australia"
        Me.AdxRibbonMenu75.Controls.Add(Me.AdxRibbonButton352)
        Me.AdxRibbonMenu75.Controls.Add(Me.AdxRibbonButton356)
        Me.AdxRibbonMenu75.Controls.Add(Me.AdxRibbonButton357)
        Me.AdxRibbonMenu75.Controls.Add(Me.AdxRibbonButton399)
        Me.AdxRibbonMenu75.Controls.Add(Me.AdxRibbonButton400)
        Me.AdxRibbonMenu75.Id = "adxRibbonMenu_d5f3733cdedd47a28c25bf613679e273"
        Me.AdxRibbonMenu75.Image = 16
        Me.AdxRibbonMenu75.ImageList = Me.ImageList1
        Me.AdxRibbonMenu75.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu75.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton352
        '
        Me.AdxRibbonButton352.Caption = "Deposit Interest Rate (%)"
        Me.AdxRibbonButton352.Description = "Availability: All"
        Me.AdxRibbonButton352.Id = "adxRibbonButton_9789e925905549b18ab217ba762ff09f"
        Me.AdxRibbonButton352.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton352.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton356
        '
        Me.AdxRibbonButton356.Caption = "GDP (current US$)"
        Me.AdxRibbonButton356.Description = "Availability: All"
        Me.AdxRibbonButton356.Id = "adxRibbonButton_655f28298ded42acabe105f1ada9640d"
        Me.AdxRibbonButton356.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton356.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton357
        '
        Me.AdxRibbonButton357.Caption = "GNI (current US$)"
        Me.AdxRibbonButton357.Description = "Availability: All"
        Me.AdxRibbonButton357.Id = "adxRibbonButton_1cc4e6b53de043f990e5e3417e04e51f"
        Me.AdxRibbonButton357.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton357.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton399
        '
        Me.AdxRibbonButton399.Caption = "Labor force, total"
        Me.AdxRibbonButton399.Description = "Availability: All"
        Me.AdxRibbonButton399.Id = "adxRibbonButton_9adc519fab6e429fa3d2dca634e66402"
        Me.AdxRibbonButton399.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton399.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton400
        '
        Me.AdxRibbonButton400.Caption = "Total Reserves"
        Me.AdxRibbonButton400.Description = "Availability: All"
        Me.AdxRibbonButton400.Id = "adxRibbonButton_b76b40e610c440449087437f255284fd"
        Me.AdxRibbonButton400.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton400.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu76
        '
        Me.AdxRibbonMenu76.Caption = "Brazil"
        Me.AdxRibbonMenu76.Controls.Add(Me.AdxRibbonButton401)
        Me.AdxRibbonMenu76.Controls.Add(Me.AdxRibbonButton407)
        Me.AdxRibbonMenu76.Controls.Add(Me.AdxRibbonButton408)
        Me.AdxRibbonMenu76.Controls.Add(Me.AdxRibbonButton409)
        Me.AdxRibbonMenu76.Controls.Add(Me.AdxRibbonButton410)
        Me.AdxRibbonMenu76.Id = "adxRibbonMenu_32ec46f3eae04cc48a748dc805d54412"
        Me.AdxRibbonMenu76.Image = 21
        Me.AdxRibbonMenu76.ImageList = Me.ImageList1
        Me.AdxRibbonMenu76.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu76.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton401
        '
        Me.AdxRibbonButton401.Caption = "Deposit Interest Rate (%)"
        Me.AdxRibbonButton401.Description = "Availability: All"
        Me.AdxRibbonButton401.Id = "adxRibbonButton_273371bb8e924d36bb3e265bb30bf9d9"
        Me.AdxRibbonButton401.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton401.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton407
        '
        Me.AdxRibbonButton407.Caption = "GDP (current US$)"
        Me.AdxRibbonButton407.Description = "Availability: All"
        Me.AdxRibbonButton407.Id = "adxRibbonButton_5e32d6c6133e408d9ac5f651609d64da"
        Me.AdxRibbonButton407.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton407.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton408
        '
        Me.AdxRibbonButton408.Caption = "GNI (current US$)"
        Me.AdxRibbonButton408.Description = "Availability: All"
        Me.AdxRibbonButton408.Id = "adxRibbonButton_2622b7d784014550adefa95987ffaa85"
        Me.AdxRibbonButton408.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton408.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton409
        '
        Me.AdxRibbonButton409.Caption = "Labor force, total"
        Me.AdxRibbonButton409.Description = "Availability: All"
        Me.AdxRibbonButton409.Id = "adxRibbonButton_eb24f7b4a32e4af9bea2891bbe581489"
        Me.AdxRibbonButton409.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton409.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton410
        '
        Me.AdxRibbonButton410.Caption = "Total Reserves"
        Me.AdxRibbonButton410.Description = "Availability: All"
        Me.AdxRibbonButton410.Id = "adxRibbonButton_bad264c8fef24174bd48f0b69d6ae613"
        Me.AdxRibbonButton410.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton410.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu77
        '
        Me.AdxRibbonMenu77.Caption = "Canada"
        Me.AdxRibbonMenu77.Controls.Add(Me.AdxRibbonButton355)
        Me.AdxRibbonMenu77.Controls.Add(Me.AdxRibbonButton402)
        Me.AdxRibbonMenu77.Controls.Add(Me.AdxRibbonButton411)
        Me.AdxRibbonMenu77.Controls.Add(Me.AdxRibbonButton412)
        Me.AdxRibbonMenu77.Controls.Add(Me.AdxRibbonButton413)
        Me.AdxRibbonMenu77.Id = "adxRibbonMenu_c52703fc2bc84b5299d72e4ba6a2f042"
        Me.AdxRibbonMenu77.Image = 22
        Me.AdxRibbonMenu77.ImageList = Me.ImageList1
        Me.AdxRibbonMenu77.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu77.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton355
        '
        Me.AdxRibbonButton355.Caption = "Deposit Interest Rate (%)"
        Me.AdxRibbonButton355.Description = "Availability: All"
        Me.AdxRibbonButton355.Id = "adxRibbonButton_99ce261d9e664b37aff266365925ba33"
        Me.AdxRibbonButton355.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton355.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton402
        '
        Me.AdxRibbonButton402.Caption = "GDP (current US$)"
        Me.AdxRibbonButton402.Description = "Availability: All"
        Me.AdxRibbonButton402.Id = "adxRibbonButton_296fea0fe59e4731899c17c9542158fc"
        Me.AdxRibbonButton402.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton402.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton411
        '
        Me.AdxRibbonButton411.Caption = "GNI (current US$)"
        Me.AdxRibbonButton411.Description = "Availability: All"
        Me.AdxRibbonButton411.Id = "adxRibbonButton_78c8b6e195dc415fb3ab6e3b3b898c9c"
        Me.AdxRibbonButton411.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton411.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton412
        '
        Me.AdxRibbonButton412.Caption = "Labor force, total"
        Me.AdxRibbonButton412.Description = "Availability: All"
        Me.AdxRibbonButton412.Id = "adxRibbonButton_8de2c9ebb1794ce8b4b97ccdc84dd3a1"
    End Sub
End Class
