Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        ' AdxRibbonMenu7
        '
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu36)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu37)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu38)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu40)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu39)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu41)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu42)
        Me.AdxRibbonMenu7.Id = "adxRibbonMenu_9b3e7c005ae14894bab162611fdba8cc"
        Me.AdxRibbonMenu7.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu7.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu8
        '
        Me.AdxRibbonMenu8.Caption = "Australia"
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton51)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton56)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton57)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton685)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton686)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton687)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton688)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton689)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton690)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton691)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton692)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton693)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton694)
        Me.AdxRibbonMenu8.Controls.Add(Me.AdxRibbonButton695)
        Me.AdxRibbonMenu8.Id = "adxRibbonMenu_c973b3f4282c4a6a80c82c246a1e19ae"
        Me.AdxRibbonMenu8.Image = 16
        Me.AdxRibbonMenu8.ImageList = Me.ImageList1
        Me.AdxRibbonMenu8.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu8.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton51
        '
        Me.AdxRibbonButton51.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton51.Description = "Availability: All"
        Me.AdxRibbonButton51.Id = "adxRibbonButton_295e735f24c0407681ff823001ce7254"
        Me.AdxRibbonButton51.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton51.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton56
        '
        Me.AdxRibbonButton56.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton56.Description = "Availability: All"
        Me.AdxRibbonButton56.Id = "adxRibbonButton_ad4aa32d53f5465b91fb8114c26f4d0a"
        Me.AdxRibbonButton56.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton56.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton57
        '
        Me.AdxRibbonButton57.Caption = "GDP Deflator"
        Me.AdxRibbonButton57.Description = "Availability: All"
        Me.AdxRibbonButton57.Id = "adxRibbonButton_4bf1908650294e4694b6927ce3256502"
        Me.AdxRibbonButton57.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton57.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton685
        '
        Me.AdxRibbonButton685.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton685.Description = "Availability: All"
        Me.AdxRibbonButton685.Id = "adxRibbonButton_1835df6208bc4422b3bc360a4c7544c5"
        Me.AdxRibbonButton685.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton685.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton686
        '
        Me.AdxRibbonButton686.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton686.Description = "Availability: All"
        Me.AdxRibbonButton686.Id = "adxRibbonButton_645f43bdfa2d47be9fe8b52b5e09eb94"
        Me.AdxRibbonButton686.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton686.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton687
        '
        Me.AdxRibbonButton687.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton687.Description = "Availability: All"
        Me.AdxRibbonButton687.Id = "adxRibbonButton_dabac76dac9a4b11914ee307b5e917c9"
        Me.AdxRibbonButton687.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton687.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton688
        '
        Me.AdxRibbonButton688.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton688.Description = "Availability: All"
        Me.AdxRibbonButton688.Id = "adxRibbonButton_bb09a0b2a71d470386fd8433f8c7ea91"
        Me.AdxRibbonButton688.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton688.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton689
        '
        Me.AdxRibbonButton689.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton689.Description = "Availability: All"
        Me.AdxRibbonButton689.Id = "adxRibbonButton_4f1366e24525439c96391a53247a3035"
        Me.AdxRibbonButton689.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton689.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton690
        '
        Me.AdxRibbonButton690.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton690.Description = "Availability: All"
        Me.AdxRibbonButton690.Id = "adxRibbonButton_d81056a52c8d4134b1a0627ea26c58fc"
        Me.AdxRibbonButton690.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton690.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton691
        '
        Me.AdxRibbonButton691.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton691.Description = "Availability: All"
        Me.AdxRibbonButton691.Id = "adxRibbonButton_86bf1a1416ca4cf28052456fd783010d"
        Me.AdxRibbonButton691.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton691.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton692
        '
        Me.AdxRibbonButton692.Caption = "Population, Millions"
        Me.AdxRibbonButton692.Description = "Availability: All"
        Me.AdxRibbonButton692.Id = "adxRibbonButton_d93238979949478ea603936b2dcc6f21"
        Me.AdxRibbonButton692.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton692.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton693
        '
        Me.AdxRibbonButton693.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton693.Description = "Availability: All"
        Me.AdxRibbonButton693.Id = "adxRibbonButton_aeb62da30e95410b8dff9d7ef87b2566"
        Me.AdxRibbonButton693.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton693.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton694
        '
        Me.AdxRibbonButton694.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton694.Description = "Availability: All"
        Me.AdxRibbonButton694.Id = "adxRibbonButton_60f2fc16618143e2875777e26652a1a7"
        Me.AdxRibbonButton694.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton694.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton695
        '
        Me.AdxRibbonButton695.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton695.Description = "Availability: All"
        Me.AdxRibbonButton695.Id = "adxRibbonButton_3cff3cb3290e4563af523e67f98c836a"
        Me.AdxRibbonButton695.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton695.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu34
        '
        Me.AdxRibbonMenu34.Caption = "Brazil"
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton696)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton697)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton698)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton699)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton700)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton701)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton702)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton703)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton704)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton705)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton706)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton707)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton708)
        Me.AdxRibbonMenu34.Controls.Add(Me.AdxRibbonButton709)
        Me.AdxRibbonMenu34.Id = "adxRibbonMenu_c804613af6864c2d8ed1ab295b5dc371"
        Me.AdxRibbonMenu34.Image = 21
        Me.AdxRibbonMenu34.ImageList = Me.ImageList1
        Me.AdxRibbonMenu34.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu34.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton696
        '
        Me.AdxRibbonButton696.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton696.Description = "Availability: All"
        Me.AdxRibbonButton696.Id = "adxRibbonButton_2b0863f584a14951a24de9d86f342bb3"
        Me.AdxRibbonButton696.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton696.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton697
        '
        Me.AdxRibbonButton697.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton697.Description = "Availability: All"
        Me.AdxRibbonButton697.Id = "adxRibbonButton_3fad5c8cff0a4421adeeec18c5bf3268"
        Me.AdxRibbonButton697.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton697.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton698
        '
        Me.AdxRibbonButton698.Caption = "GDP Deflator"
        Me.AdxRibbonButton698.Description = "Availability: All"
        Me.AdxRibbonButton698.Id = "adxRibbonButton_94532c35e3dc4fa2b1f9723bfe657134"
        Me.AdxRibbonButton698.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton698.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton699
        '
        Me.AdxRibbonButton699.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton699.Description = "Availability: All"
        Me.AdxRibbonButton699.Id = "adxRibbonButton_eee57c0a0c60439aa84a63cc2af622f3"
        Me.AdxRibbonButton699.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton699.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton700
        '
        Me.AdxRibbonButton700.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton700.Description = "Availability: All"
        Me.AdxRibbonButton700.Id = "adxRibbonButton_fa15cb1c5a2c4e14b2a4687c554987ca"
        Me.AdxRibbonButton700.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton700.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton701
        '
        Me.AdxRibbonButton701.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton701.Description = "Availability: All"
        Me.AdxRibbonButton701.Id = "adxRibbonButton_c3207c3ffbbf48e2804a0d8f749cb717"
        Me.AdxRibbonButton701.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton701.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton702
        '
        Me.AdxRibbonButton702.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton702.Description = "Availability: All"
        Me.AdxRibbonButton702.Id = "adxRibbonButton_da3672b0507f4a70bd22cf17b2716de6"
        Me.AdxRibbonButton702.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton702.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton703
        '
        Me.AdxRibbonButton703.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton703.Description = "Availability: All"
        Me.AdxRibbonButton703.Id = "adxRibbonButton_6e14a2425cac43d2b2aa38baaacb12e7"
        Me.AdxRibbonButton703.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton703.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton704
        '
        Me.AdxRibbonButton704.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton704.Description = "Availability: All"
        Me.AdxRibbonButton704.Id = "adxRibbonButton_64b0631eef4249c7a2bb15afaca481f1"
        Me.AdxRibbonButton704.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton704.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton705
        '
        Me.AdxRibbonButton705.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton705.Description = "Availability: All"
        Me.AdxRibbonButton705.Id = "adxRibbonButton_e3c1e4eee9ac4e5c8be21eb15a011cad"
        Me.AdxRibbonButton705.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton705.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton706
        '
        Me.AdxRibbonButton706.Caption = "Population, Millions"
        Me.AdxRibbonButton706.Description = "Availability: All"
        Me.AdxRibbonButton706.Id = "adxRibbonButton_fabe9dcfe0b441409c33b257102ccef8"
        Me.AdxRibbonButton706.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton706.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton707
        '
        Me.AdxRibbonButton707.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton707.Description = "Availability: All"
        Me.AdxRibbonButton707.Id = "adxRibbonButton_c851546916b8476ea30abf999b1a829c"
        Me.AdxRibbonButton707.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton707.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton708
        '
        Me.AdxRibbonButton708.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton708.Description = "Availability: All"
        Me.AdxRibbonButton708.Id = "adxRibbonButton_252281aec47e45a1853e4987395166c1"
        Me.AdxRibbonButton708.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton708.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton709
        '
        Me.AdxRibbonButton709.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton709.Description = "Availability: All"
        Me.AdxRibbonButton709.Id = "adxRibbonButton_a744c990b5c8464e89e9af1f720eb152"
        Me.AdxRibbonButton709.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton709.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu35
        '
        Me.AdxRibbonMenu35.Caption = "Canada"
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton710)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton711)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton712)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton713)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton714)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton715)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton716)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton717)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton718)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton719)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton720)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton721)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton722)
        Me.AdxRibbonMenu35.Controls.Add(Me.AdxRibbonButton723)
        Me.AdxRibbonMenu35.Id = "adxRibbonMenu_c058808ea8ea472392b55d86eb39ac61"
        Me.AdxRibbonMenu35.Image = 22
        Me.AdxRibbonMenu35.ImageList = Me.ImageList1
        Me.AdxRibbonMenu35.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu35.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton710
        '
        Me.AdxRibbonButton710.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton710.Description = "Availability: All"
        Me.AdxRibbonButton710.Id = "adxRibbonButton_c5d19cf4b2bd406fb66704e89d75c233"
        Me.AdxRibbonButton710.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton710.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton711
        '
        Me.AdxRibbonButton711.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton711.Description = "Availability: All"
        Me.AdxRibbonButton711.Id = "adxRibbonButton_c07a2dd6c87d4065b7c835af13f6c699"
        Me.AdxRibbonButton711.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton711.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton712
        '
        Me.AdxRibbonButton712.Caption = "GDP Deflator"
        Me.AdxRibbonButton712.Description = "Availability: All"
        Me.AdxRibbonButton712.Id = "adxRibbonButton_c19b8f2bc8de47d8bf7cf9c7db660026"
        Me.AdxRibbonButton712.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton712.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton713
        '
        Me.AdxRibbonButton713.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton713.Description = "Availability: All"
        Me.AdxRibbonButton713.Id = "adxRibbonButton_9aad2d00003546f7bbd4f596e2e048e8"
        Me.AdxRibbonButton713.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton713.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton714
        '
        Me.AdxRibbonButton714.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton714.Description = "Availability: All"
        Me.AdxRibbonButton714.Id = "adxRibbonButton_81d4f4779881413d992532dd1ec14341"
        Me.AdxRibbonButton714.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton714.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton715
        '
        Me.AdxRibbonButton715.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton715.Description = "Availability: All"
        Me.AdxRibbonButton715.Id = "adxRibbonButton_68d370b050a6495bb5baef674a53a041"
        Me.AdxRibbonButton715.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton715.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton716
        '
        Me.AdxRibbonButton716.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton716.Description = "Availability: All"
        Me.AdxRibbonButton716.Id = "adxRibbonButton_415ce038b94c43849932f6dc0593371e"
        Me.AdxRibbonButton716.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton716.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton717
        '
        Me.AdxRibbonButton717.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton717.Description = "Availability: All"
        Me.AdxRibbonButton717.Id = "adxRibbonButton_ace2b47b01a841a5bb3dd04e789900ed"
        Me.AdxRibbonButton717.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton717.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton718
        '
        Me.AdxRibbonButton718.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton718.Description = "Availability: All"
        Me.AdxRibbonButton718.Id = "adxRibbonButton_de07510013ed4130bf7fae970aff3a9f"
        Me.AdxRibbonButton718.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton718.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton719
        '
        Me.AdxRibbonButton719.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton719.Description = "Availability: All"
        Me.AdxRibbonButton719.Id = "adxRibbonButton_1901266901494287afaa92c9f2524368"
        Me.AdxRibbonButton719.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton719.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton720
        '
        Me.AdxRibbonButton720.Caption = "Population, Millions"
        Me.AdxRibbonButton720.Description = "Availability: All"
        Me.AdxRibbonButton720.Id = "adxRibbonButton_143afc3321414bd3b42003c910bd121f"
        Me.AdxRibbonButton720.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton720.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton721
        '
        Me.AdxRibbonButton721.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton721.Description = "Availability: All"
        Me.AdxRibbonButton721.Id = "adxRibbonButton_f702d36a68e449b9bd68aa936b5c30b9"
        Me.AdxRibbonButton721.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton721.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton722
        '
        Me.AdxRibbonButton722.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton722.Description = "Availability: All"
        Me.AdxRibbonButton722.Id = "adxRibbonButton_420b84552d634177a120c8e69bbb61d3"
        Me.AdxRibbonButton722.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton722.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton723
        '
        Me.AdxRibbonButton723.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton723.Description = "Availability: All"
        Me.AdxRibbonButton723.Id = "adxRibbonButton_c0b228b7b6594af98d0873635442ca0a"
        Me.AdxRibbonButton723.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton723.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu36
        '
        Me.AdxRibbonMenu36.Caption = "China"
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton724)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton725)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton726)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton727)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton728)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton729)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton730)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton731)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton732)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton733)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton734)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton735)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton736)
        Me.AdxRibbonMenu36.Controls.Add(Me.AdxRibbonButton737)
        Me.AdxRibbonMenu36.Id = "adxRibbonMenu_457959ec2b374c368b291015bd12560e"
        Me.AdxRibbonMenu36.Image = 23
        Me.AdxRibbonMenu36.ImageList = Me.ImageList1
        Me.AdxRibbonMenu36.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu36.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton724
        '
        Me.AdxRibbonButton724.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton724.Description = "Availability: All"
        Me.AdxRibbonButton724.Id = "adxRibbonButton_74f6ca666473479e85473a3567cda03a"
        Me.AdxRibbonButton724.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton724.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton725
        '
        Me.AdxRibbonButton725.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton725.Description = "Availability: All"
        Me.AdxRibbonButton725.Id = "adxRibbonButton_8af02c70f17d443ca4949a54fb60d001"
        Me.AdxRibbonButton725.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton725.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton726
        '
        Me.AdxRibbonButton726.Caption = "GDP Deflator"
        Me.AdxRibbonButton726.Description = "Availability: All"
        Me.AdxRibbonButton726.Id = "adxRibbonButton_a9eab04375fb4b2392b3bf7ba2e4038b"
        Me.AdxRibbonButton726.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton726.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton727
        '
        Me.AdxRibbonButton727.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton727.Description = "Availability: All"
        Me.AdxRibbonButton727.Id = "adxRibbonButton_73388eba9b3f4488aaf3f68f4a441f83"
        Me.AdxRibbonButton727.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton727.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton728
        '
        Me.AdxRibbonButton728.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton728.Description = "Availability: All"
        Me.AdxRibbonButton728.Id = "adxRibbonButton_82f8e0e9fde14bba9cea6ca799e21cb2"
        Me.AdxRibbonButton728.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton728.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton729
        '
        Me.AdxRibbonButton729.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton729.Description = "Availability: All"
        Me.AdxRibbonButton729.Id = "adxRibbonButton_32df08450146438ab451348687be4107"
        Me.AdxRibbonButton729.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton729.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton730
        '
        Me.AdxRibbonButton730.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton730.Description = "Availability: All"
        Me.AdxRibbonButton730.Id = "adxRibbonButton_16307f2d0c3b460685e04ff4c5f2b3dd"
        Me.AdxRibbonButton730.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton730.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton731
        '
        Me.AdxRibbonButton731.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton731.Description = "Availability: All"
        Me.AdxRibbonButton731.Id = "adxRibbonButton_e74d4b3f79ad43d295e792b0dc754d48"
        Me.AdxRibbonButton731.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton731.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton732
        '
        Me.AdxRibbonButton732.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton732.Description = "Availability: All"
        Me.AdxRibbonButton732.Id = "adxRibbonButton_30b4f6deb52a4714b3d16058db1e6d39"
        Me.AdxRibbonButton732.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton732.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton733
        '
        Me.AdxRibbonButton733.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton733.Description = "Availability: All"
        Me.AdxRibbonButton733.Id = "adxRibbonButton_3a70ba7a81274b55a0c382068411e3f8"
        Me.AdxRibbonButton733.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton733.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton734
        '
        Me.AdxRibbonButton734.Caption = "Population, Millions"
        Me.AdxRibbonButton734.Description = "Availability: All"
        Me.AdxRibbonButton734.Id = "adxRibbonButton_3bbf8bb71d8447828a55a7726b0ee702"
        Me.AdxRibbonButton734.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton734.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton735
        '
        Me.AdxRibbonButton735.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton735.Description = "Availability: All"
        Me.AdxRibbonButton735.Id = "adxRibbonButton_6ed98b8088264f779afba185b0a38100"
        Me.AdxRibbonButton735.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton735.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton736
        '
        Me.AdxRibbonButton736.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton736.Description = "Availability: All"
        Me.AdxRibbonButton736.Id = "adxRibbonButton_91cac1be8d9344cfaec560dc99525de3"
        Me.AdxRibbonButton736.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton736.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton737
        '
        Me.AdxRibbonButton737.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton737.Description = "Availability: All"
        Me.AdxRibbonButton737.Id = "adxRibbonButton_251dc12f0b4c4daa8b806226578456c2"
        Me.AdxRibbonButton737.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton737.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu37
        '
        Me.AdxRibbonMenu37.Caption = "France"
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton738)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton739)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton740)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton741)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton742)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton743)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton744)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton745)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton746)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton747)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton748)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton749)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton750)
        Me.AdxRibbonMenu37.Controls.Add(Me.AdxRibbonButton751)
        Me.AdxRibbonMenu37.Id = "adxRibbonMenu_59c559a72d36408a903e5363a3a6dbc2"
        Me.AdxRibbonMenu37.Image = 24
        Me.AdxRibbonMenu37.ImageList = Me.ImageList1
        Me.AdxRibbonMenu37.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu37.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton738
        '
        Me.AdxRibbonButton738.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton738.Description = "Availability: All"
        Me.AdxRibbonButton738.Id = "adxRibbonButton_08d47c7d6f004dbf944ce838623e1af3"
        Me.AdxRibbonButton738.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton738.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton739
        '
        Me.AdxRibbonButton739.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton739.Description = "Availability: All"
        Me.AdxRibbonButton739.Id = "adxRibbonButton_d0db3e164586460bac918ccadbdc352d"
        Me.AdxRibbonButton739.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton739.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton740
        '
        Me.AdxRibbonButton740.Caption = "GDP Deflator"
        Me.AdxRibbonButton740.Description = "Availability: All"
        Me.AdxRibbonButton740.Id = "adxRibbonButton_50f376f76ef245e3a242fba49d885da2"
        Me.AdxRibbonButton740.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton740.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton741
        '
        Me.AdxRibbonButton741.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton741.Description = "Availability: All"
        Me.AdxRibbonButton741.Id = "adxRibbonButton_629608fea48943608981b93fcca7f559"
        Me.AdxRibbonButton741.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton741.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton742
        '
        Me.AdxRibbonButton742.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton742.Description = "Availability: All"
        Me.AdxRibbonButton742.Id = "adxRibbonButton_b94f6f4860b94f2391a66d514fc3c03a"
        Me.AdxRibbonButton742.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton742.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton743
        '
        Me.AdxRibbonButton743.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton743.Description = "Availability: All"
        Me.AdxRibbonButton743.Id = "adxRibbonButton_e91d53eb020f43e8af6ff71c86345a94"
        Me.AdxRibbonButton743.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton743.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton744
        '
        Me.AdxRibbonButton744.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton744.Description = "Availability: All"
        Me.AdxRibbonButton744.Id = "adxRibbonButton_db5064de200042c3a7ac57e7cb57579c"
        Me.AdxRibbonButton744.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton744.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton745
        '
        Me.AdxRibbonButton745.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton745.Description = "Availability: All"
        Me.AdxRibbonButton745.Id = "adxRibbonButton_efd6b6431cec4b4797df6e61869810b2"
        Me.AdxRibbonButton745.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton745.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton746
        '
        Me.AdxRibbonButton746.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton746.Description = "Availability: All"
        Me.AdxRibbonButton746.Id = "adxRibbonButton_87b9421f71ec450e8b0ca8de19b68204"
        Me.AdxRibbonButton746.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton746.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton747
        '
        Me.AdxRibbonButton747.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton747.Description = "Availability: All"
        Me.AdxRibbonButton747.Id = "adxRibbonButton_705ecbc16a98485aa31c29defeb9401e"
        Me.AdxRibbonButton747.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton747.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton748
        '
        Me.AdxRibbonButton748.Caption = "Population, Millions"
        Me.AdxRibbonButton748.Description = "Availability: All"
        Me.AdxRibbonButton748.Id = "adxRibbonButton_8d2e3732704b434a96cae542c27ded01"
        Me.AdxRibbonButton748.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton748.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton749
        '
        Me.AdxRibbonButton749.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton749.Description = "Availability: All"
        Me.AdxRibbonButton749.Id = "adxRibbonButton_cf367c74b5204c1e8a64ffc5769658bc"
        Me.AdxRibbonButton749.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton749.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton750
        '
        Me.AdxRibbonButton750.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton750.Description = "Availability: All"
        Me.AdxRibbonButton750.Id = "adxRibbonButton_0eeb7306c3d64b56b794b62a49ad2c61"
        Me.AdxRibbonButton750.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton750.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton751
        '
        Me.AdxRibbonButton751.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton751.Description = "Availability: All"
        Me.AdxRibbonButton751.Id = "adxRibbonButton_8808e8d71ce1428e81f05daa05c72486"
        Me.AdxRibbonButton751.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton751.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu38
        '
        Me.AdxRibbonMenu38.Caption = "Germany"
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton752)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton753)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton754)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton755)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton756)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton757)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton758)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton759)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton760)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton761)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton762)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton763)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton764)
        Me.AdxRibbonMenu38.Controls.Add(Me.AdxRibbonButton765)
        Me.AdxRibbonMenu38.Id = "adxRibbonMenu_96db2c3bdfb94eb8aca6ce2db507fbcc"
        Me.AdxRibbonMenu38.Image = 25
        Me.AdxRibbonMenu38.ImageList = Me.ImageList1
        Me.AdxRibbonMenu38.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu38.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton752
        '
        Me.AdxRibbonButton752.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton752.Description = "Availability: All"
        Me.AdxRibbonButton752.Id = "adxRibbonButton_a18b5fa03464461ea4d8882516569d69"
        Me.AdxRibbonButton752.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton752.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton753
        '
        Me.AdxRibbonButton753.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton753.Description = "Availability: All"
        Me.AdxRibbonButton753.Id = "adxRibbonButton_4f3dcc9460cc471ab6768ce4766c6a60"
        Me.AdxRibbonButton753.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton753.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton754
        '
        Me.AdxRibbonButton754.Caption = "GDP Deflator"
        Me.AdxRibbonButton754.Description = "Availability: All"
        Me.AdxRibbonButton754.Id = "adxRibbonButton_1713ef68c6224c8189f48b84c1849584"
        Me.AdxRibbonButton754.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton754.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton755
        '
        Me.AdxRibbonButton755.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton755.Description = "Availability: All"
        Me.AdxRibbonButton755.Id = "adxRibbonButton_18951b4462134c378c9f7180e7bf934e"
        Me.AdxRibbonButton755.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton755.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton756
        '
        Me.AdxRibbonButton756.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton756.Description = "Availability: All"
        Me.AdxRibbonButton756.Id = "adxRibbonButton_f6097199655946a3ba3ee44b414927a1"
        Me.AdxRibbonButton756.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton756.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton757
        '
        Me.AdxRibbonButton757.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton757.Description = "Availability: All"
        Me.AdxRibbonButton757.Id = "adxRibbonButton_74a7f7b488bb43c8ac8278e4c9302341"
        Me.AdxRibbonButton757.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton757.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton758
        '
        Me.AdxRibbonButton758.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton758.Description = "Availability: All"
        Me.AdxRibbonButton758.Id = "adxRibbonButton_a1cb443fd55745a39e053b1bd245a7fc"
        Me.AdxRibbonButton758.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton758.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton759
        '
        Me.AdxRibbonButton759.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton759.Description = "Availability: All"
        Me.AdxRibbonButton759.Id = "adxRibbonButton_81388516c2324df78c7924a325ff580e"
        Me.AdxRibbonButton759.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton759.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton760
        '
        Me.AdxRibbonButton760.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton760.Description = "Availability: All"
        Me.AdxRibbonButton760.Id = "adxRibbonButton_0982478788b74141a28ebb7d6f6169aa"
        Me.AdxRibbonButton760.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton760.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton761
        '
        Me.AdxRibbonButton761.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton761.Description = "Availability: All"
        Me.AdxRibbonButton761.Id = "adxRibbonButton_2bee469c764e41e9a4b71265b42fdcef"
        Me.AdxRibbonButton761.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton761.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton762
        '
        Me.AdxRibbonButton762.Caption = "Population, Millions"
        Me.AdxRibbonButton762.Description = "Availability: All"
        Me.AdxRibbonButton762.Id = "adxRibbonButton_0cb6aedf8280440fa6fc1d095baa2589"
        Me.AdxRibbonButton762.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton762.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton763
        '
        Me.AdxRibbonButton763.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton763.Description = "Availability: All"
        Me.AdxRibbonButton763.Id = "adxRibbonButton_b684a00228134fbfade14b33bfc3f87b"
        Me.AdxRibbonButton763.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton763.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton764
        '
        Me.AdxRibbonButton764.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton764.Description = "Availability: All"
        Me.AdxRibbonButton764.Id = "adxRibbonButton_162f278ced884806aeda63fd99ffc9ca"
        Me.AdxRibbonButton764.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton764.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton765
        '
        Me.AdxRibbonButton765.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton765.Description = "Availability: All"
        Me.AdxRibbonButton765.Id = "adxRibbonButton_a5032d84494d4a2bb03b4b3ee3cb44f7"
        Me.AdxRibbonButton765.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton765.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu40
        '
        Me.AdxRibbonMenu40.Caption = "India"
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton766)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton767)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton768)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton769)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton770)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton771)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton772)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton773)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton774)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton775)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton776)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton777)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton778)
        Me.AdxRibbonMenu40.Controls.Add(Me.AdxRibbonButton779)
        Me.AdxRibbonMenu40.Id = "adxRibbonMenu_5e9677e8c4e4446c842bfa5ba7c11af1"
        Me.AdxRibbonMenu40.Image = 26
        Me.AdxRibbonMenu40.ImageList = Me.ImageList1
        Me.AdxRibbonMenu40.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu40.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton766
        '
        Me.AdxRibbonButton766.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton766.Description = "Availability: All"
        Me.AdxRibbonButton766.Id = "adxRibbonButton_f69b283071314ca5b5091fbb664207ad"
        Me.AdxRibbonButton766.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton766.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton767
        '
        Me.AdxRibbonButton767.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton767.Description = "Availability: All"
        Me.AdxRibbonButton767.Id = "adxRibbonButton_0eb6c5b2aa2b48aca5a6620631a500ec"
        Me.AdxRibbonButton767.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton767.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton768
        '
        Me.AdxRibbonButton768.Caption = "GDP Deflator"
        Me.AdxRibbonButton768.Description = "Availability: All"
        Me.AdxRibbonButton768.Id = "adxRibbonButton_eee955baba0349de82343c9f73781a3b"
        Me.AdxRibbonButton768.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton768.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton769
        '
        Me.AdxRibbonButton769.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton769.Description = "Availability: All"
        Me.AdxRibbonButton769.Id = "adxRibbonButton_9105b121c15e439489cadd02472f5234"
        Me.AdxRibbonButton769.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton769.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton770
        '
        Me.AdxRibbonButton770.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton770.Description = "Availability: All"
        Me.AdxRibbonButton770.Id = "adxRibbonButton_75562021b9c04bb093aa8745638c4f1a"
        Me.AdxRibbonButton770.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton770.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton771
        '
        Me.AdxRibbonButton771.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton771.Description = "Availability: All"
        Me.AdxRibbonButton771.Id = "adxRibbonButton_83c4367b9f7448b891cb6b16defcbec4"
        Me.AdxRibbonButton771.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton771.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton772
        '
        Me.AdxRibbonButton772.Caption = "General Government Revenue, % of GDP"
        Me.AdxRibbonButton772.Description = "Availability: All"
        Me.AdxRibbonButton772.Id = "adxRibbonButton_e1b10cffe056448cbcb85c887a20530c"
        Me.AdxRibbonButton772.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton772.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton773
        '
        Me.AdxRibbonButton773.Caption = "Gross National Savings, % of GDP"
        Me.AdxRibbonButton773.Description = "Availability: All"
        Me.AdxRibbonButton773.Id = "adxRibbonButton_9f446604bf0b414f825cf70e95f18caf"
        Me.AdxRibbonButton773.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton773.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton774
        '
        Me.AdxRibbonButton774.Caption = "Inflation Index, Average Consumer Prices"
        Me.AdxRibbonButton774.Description = "Availability: All"
        Me.AdxRibbonButton774.Id = "adxRibbonButton_ed394221d5304ea796f3e590fa801e6a"
        Me.AdxRibbonButton774.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton774.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton775
        '
        Me.AdxRibbonButton775.Caption = "Output Gap, % of potential GDP"
        Me.AdxRibbonButton775.Description = "Availability: All"
        Me.AdxRibbonButton775.Id = "adxRibbonButton_078689355bb54bafbc5314ef76902e39"
        Me.AdxRibbonButton775.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton775.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton776
        '
        Me.AdxRibbonButton776.Caption = "Population, Millions"
        Me.AdxRibbonButton776.Description = "Availability: All"
        Me.AdxRibbonButton776.Id = "adxRibbonButton_cf28e0c94aab48ec87d018572adecf0a"
        Me.AdxRibbonButton776.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton776.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton777
        '
        Me.AdxRibbonButton777.Caption = "Share of World GDP based on PPP, %"
        Me.AdxRibbonButton777.Description = "Availability: All"
        Me.AdxRibbonButton777.Id = "adxRibbonButton_6764a71424b0498ba995a4b0a548bdaa"
        Me.AdxRibbonButton777.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton777.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton778
        '
        Me.AdxRibbonButton778.Caption = "Total Investment, % of GDP"
        Me.AdxRibbonButton778.Description = "Availability: All"
        Me.AdxRibbonButton778.Id = "adxRibbonButton_c75ff30dcf90479a85a5111045d68809"
        Me.AdxRibbonButton778.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton778.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton779
        '
        Me.AdxRibbonButton779.Caption = "Unemployment Rate, % of Total Labor Force"
        Me.AdxRibbonButton779.Description = "Availability: All"
        Me.AdxRibbonButton779.Id = "adxRibbonButton_8c1801637477403a8058ae5257295106"
        Me.AdxRibbonButton779.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton779.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonMenu39
        '
        Me.AdxRibbonMenu39.Caption = "Japan"
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton780)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton781)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton782)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton783)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton784)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton785)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton786)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton787)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton788)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton789)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton790)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton791)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton792)
        Me.AdxRibbonMenu39.Controls.Add(Me.AdxRibbonButton793)
        Me.AdxRibbonMenu39.Id = "adxRibbonMenu_39105ab98a2441048c6822715978475f"
        Me.AdxRibbonMenu39.Image = 27
        Me.AdxRibbonMenu39.ImageList = Me.ImageList1
        Me.AdxRibbonMenu39.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu39.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton780
        '
        Me.AdxRibbonButton780.Caption = "Country GDP based on PPP Valuation, USD Billions"
        Me.AdxRibbonButton780.Description = "Availability: All"
        Me.AdxRibbonButton780.Id = "adxRibbonButton_c1df34b3271043d9bf454192c1a9c6a3"
        Me.AdxRibbonButton780.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton780.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton781
        '
        Me.AdxRibbonButton781.Caption = "Current Account Balance, USD Billions"
        Me.AdxRibbonButton781.Description = "Availability: All"
        Me.AdxRibbonButton781.Id = "adxRibbonButton_b38b1b8e1655447bb4900abdc005d4e2"
        Me.AdxRibbonButton781.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton781.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton782
        '
        Me.AdxRibbonButton782.Caption = "GDP Deflator"
        Me.AdxRibbonButton782.Description = "Availability: All"
        Me.AdxRibbonButton782.Id = "adxRibbonButton_60268fec61224951896e4ec66492fa3e"
        Me.AdxRibbonButton782.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton782.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton783
        '
        Me.AdxRibbonButton783.Caption = "GDP at Current Prices, LCU Billions"
        Me.AdxRibbonButton783.Description = "Availability: All"
        Me.AdxRibbonButton783.Id = "adxRibbonButton_e009f00632e84232b4ea443f036457f6"
        Me.AdxRibbonButton783.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton783.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton784
        '
        Me.AdxRibbonButton784.Caption = "General Government Gross Debt, % of GDP"
        Me.AdxRibbonButton784.Description = "Availability: All"
        Me.AdxRibbonButton784.Id = "adxRibbonButton_38238b51cd304d649d761a163ce542e7"
        Me.AdxRibbonButton784.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton784.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        ' AdxRibbonButton785
        '
        Me.AdxRibbonButton785.Caption = "General Government Net Lending/Borrowing, % of GDP"
        Me.AdxRibbonButton785.Description = "Availability: All"
        Me.AdxRibbonButton785.Id = "adxRibbonButton_5ae4185750c44376b907f5b2a3bff2de"
        Me.AdxRibbonButton785.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton785.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
    End Sub
End Class
