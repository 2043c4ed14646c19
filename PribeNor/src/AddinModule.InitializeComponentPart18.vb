Imports System.Runtime.InteropServices
Imports AddinExpress.MSO

Partial Public Class AddinModule
Inherits ADXAddinModule

#Region "Designer's code"
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart18()
    Me.AdxRibbonButton412.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton412.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton413.Caption = "Total Reserves"
    Me.AdxRibbonButton413.Description = "Availability: All"
    Me.AdxRibbonButton413.Id = "adxRibbonButton_19d255fb76af4cf29510704c0c5a15d5"
    Me.AdxRibbonButton413.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton413.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu78.Caption = "China"
    Me.AdxRibbonMenu78.Controls.Add(Me.AdxRibbonButton414)
    Me.AdxRibbonMenu78.Controls.Add(Me.AdxRibbonButton415)
    Me.AdxRibbonMenu78.Controls.Add(Me.AdxRibbonButton416)
    Me.AdxRibbonMenu78.Controls.Add(Me.AdxRibbonButton417)
    Me.AdxRibbonMenu78.Controls.Add(Me.AdxRibbonButton419)
    Me.AdxRibbonMenu78.Id = "adxRibbonMenu_03847f4ba4cd4a329b25c1d3dcef8824"
    Me.AdxRibbonMenu78.Image = 23
    Me.AdxRibbonMenu78.ImageList = Me.ImageList1
    Me.AdxRibbonMenu78.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu78.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton414.Caption = "Deposit Interest Rate (%)"
    Me.AdxRibbonButton414.Description = "Availability: All"
    Me.AdxRibbonButton414.Id = "adxRibbonButton_36eb767dfbda4cc6a05ff5dd7ab01ad3"
    Me.AdxRibbonButton414.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton414.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton415.Caption = "GDP (current US$)"
    Me.AdxRibbonButton415.Description = "Availability: All"
    Me.AdxRibbonButton415.Id = "adxRibbonButton_b7737cb8f3ff4e748cf1afe2691f39fd"
    Me.AdxRibbonButton415.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton415.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton416.Caption = "GNI (current US$)"
    Me.AdxRibbonButton416.Description = "Availability: All"
    Me.AdxRibbonButton416.Id = "adxRibbonButton_c4c1d43f84364a3186860a0de4654dd2"
    Me.AdxRibbonButton416.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton416.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton417.Caption = "Labor force, total"
    Me.AdxRibbonButton417.Description = "Availability: All"
    Me.AdxRibbonButton417.Id = "adxRibbonButton_8566273d7f164288866b58524f492d14"
    Me.AdxRibbonButton417.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton417.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton419.Caption = "Total Reserves"
    Me.AdxRibbonButton419.Description = "Availability: All"
    Me.AdxRibbonButton419.Id = "adxRibbonButton_12ceec15030040e5affa4cb8259ea990"
    Me.AdxRibbonButton419.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton419.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu79.Caption = "France"
    Me.AdxRibbonMenu79.Controls.Add(Me.AdxRibbonButton421)
    Me.AdxRibbonMenu79.Controls.Add(Me.AdxRibbonButton424)
    Me.AdxRibbonMenu79.Controls.Add(Me.AdxRibbonButton427)
    Me.AdxRibbonMenu79.Controls.Add(Me.AdxRibbonButton428)
    Me.AdxRibbonMenu79.Controls.Add(Me.AdxRibbonButton430)
    Me.AdxRibbonMenu79.Id = "adxRibbonMenu_4ec8dc0876ed4e0d8c60818372492051"
    Me.AdxRibbonMenu79.Image = 24
    Me.AdxRibbonMenu79.ImageList = Me.ImageList1
    Me.AdxRibbonMenu79.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu79.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton421.Caption = "Deposit Interest Rate (%)"
    Me.AdxRibbonButton421.Description = "Availability: All"
    Me.AdxRibbonButton421.Id = "adxRibbonButton_bae7317b33d1486cacd0eea85c6c57a0"
    Me.AdxRibbonButton421.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton421.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton424.Caption = "GDP (current US$)"
    Me.AdxRibbonButton424.Description = "Availability: All"
    Me.AdxRibbonButton424.Id = "adxRibbonButton_00b0aa38a66144478313b71deb1a1e5a"
    Me.AdxRibbonButton424.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton424.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton427.Caption = "GNI (current US$)"
    Me.AdxRibbonButton427.Description = "Availability: All"
    Me.AdxRibbonButton427.Id = "adxRibbonButton_d009125eafb94cc586df6a3de0d4db97"
    Me.AdxRibbonButton427.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton427.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton428.Caption = "Labor force, total"
    Me.AdxRibbonButton428.Description = "Availability: All"
    Me.AdxRibbonButton428.Id = "adxRibbonButton_b5aac63b38734dc1b991a56a31fd0052"
    Me.AdxRibbonButton428.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton428.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton430.Caption = "Total Reserves"
    Me.AdxRibbonButton430.Description = "Availability: All"
    Me.AdxRibbonButton430.Id = "adxRibbonButton_55bd66fc932c42258e608a0caa92d616"
    Me.AdxRibbonButton430.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton430.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu80.Caption = "Germany"
    Me.AdxRibbonMenu80.Controls.Add(Me.AdxRibbonButton431)
    Me.AdxRibbonMenu80.Controls.Add(Me.AdxRibbonButton432)
    Me.AdxRibbonMenu80.Controls.Add(Me.AdxRibbonButton433)
    Me.AdxRibbonMenu80.Controls.Add(Me.AdxRibbonButton434)
    Me.AdxRibbonMenu80.Controls.Add(Me.AdxRibbonButton436)
    Me.AdxRibbonMenu80.Id = "adxRibbonMenu_26cacfc838644c028e38043215cdb1a4"
    Me.AdxRibbonMenu80.Image = 25
    Me.AdxRibbonMenu80.ImageList = Me.ImageList1
    Me.AdxRibbonMenu80.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu80.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton431.Caption = "Deposit Interest Rate (%)"
    Me.AdxRibbonButton431.Description = "Availability: All"
    Me.AdxRibbonButton431.Id = "adxRibbonButton_0857935c6a014af7a595184a82230085"
    Me.AdxRibbonButton431.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton431.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton432.Caption = "GDP (current US$)"
    Me.AdxRibbonButton432.Description = "Availability: All"
    Me.AdxRibbonButton432.Id = "adxRibbonButton_ca0d93c2442d4362a28d495c8123342e"
    Me.AdxRibbonButton432.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton432.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton433.Caption = "GNI (current US$)"
    Me.AdxRibbonButton433.Description = "Availability: All"
    Me.AdxRibbonButton433.Id = "adxRibbonButton_c888e69c33754669bb97628722e2308c"
    Me.AdxRibbonButton433.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton433.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton434.Caption = "Labor force, total"
    Me.AdxRibbonButton434.Description = "Availability: All"
    Me.AdxRibbonButton434.Id = "adxRibbonButton_6c4d5e1bcb1d410c8384f1a17c1b908f"
    Me.AdxRibbonButton434.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton434.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton436.Caption = "Total Reserves"
    Me.AdxRibbonButton436.Description = "Availability: All"
    Me.AdxRibbonButton436.Id = "adxRibbonButton_2db0b585cb1948299cf8c579d9bca4da"
    Me.AdxRibbonButton436.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton436.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu81.Caption = "India"
    Me.AdxRibbonMenu81.Controls.Add(Me.AdxRibbonButton438)
    Me.AdxRibbonMenu81.Controls.Add(Me.AdxRibbonButton439)
    Me.AdxRibbonMenu81.Controls.Add(Me.AdxRibbonButton442)
    Me.AdxRibbonMenu81.Controls.Add(Me.AdxRibbonButton443)
    Me.AdxRibbonMenu81.Controls.Add(Me.AdxRibbonButton444)
    Me.AdxRibbonMenu81.Id = "adxRibbonMenu_533144bc407d43c58aba2a6710269391"
    Me.AdxRibbonMenu81.Image = 26
    Me.AdxRibbonMenu81.ImageList = Me.ImageList1
    Me.AdxRibbonMenu81.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu81.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton438.Caption = "Deposit Interest Rate (%)"
    Me.AdxRibbonButton438.Description = "Availability: All"
    Me.AdxRibbonButton438.Id = "adxRibbonButton_9c140f88a13546c08c4def7ebea22ea9"
    Me.AdxRibbonButton438.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton438.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton439.Caption = "GDP (current US$)"
    Me.AdxRibbonButton439.Description = "Availability: All"
    Me.AdxRibbonButton439.Id = "adxRibbonButton_cd1dcd69287b43788d9f29453e19701a"
    Me.AdxRibbonButton439.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton439.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton442.Caption = "GNI (current US$)"
    Me.AdxRibbonButton442.Description = "Availability: All"
    Me.AdxRibbonButton442.Id = "adxRibbonButton_d7a687827004407bae4682d45be5d76c"
    Me.AdxRibbonButton442.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton442.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton443.Caption = "Labor force, total"
    Me.AdxRibbonButton443.Description = "Availability: All"
    Me.AdxRibbonButton443.Id = "adxRibbonButton_7f41d6d895cc4547b78feed8b434367d"
    Me.AdxRibbonButton443.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton443.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton444.Caption = "Total Reserves"
    Me.AdxRibbonButton444.Description = "Availability: All"
    Me.AdxRibbonButton444.Id = "adxRibbonButton_7db25c527918447f8d0965b0915485c3"
    Me.AdxRibbonButton444.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton444.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu82.Caption = "Japan"
    Me.AdxRibbonMenu82.Controls.Add(Me.AdxRibbonButton445)
    Me.AdxRibbonMenu82.Controls.Add(Me.AdxRibbonButton446)
    Me.AdxRibbonMenu82.Controls.Add(Me.AdxRibbonButton447)
    Me.AdxRibbonMenu82.Controls.Add(Me.AdxRibbonButton448)
    Me.AdxRibbonMenu82.Controls.Add(Me.AdxRibbonButton449)
    Me.AdxRibbonMenu82.Id = "adxRibbonMenu_741d83bc520b4021af3eaf4632325e44"
    Me.AdxRibbonMenu82.Image = 27
    Me.AdxRibbonMenu82.ImageList = Me.ImageList1
    Me.AdxRibbonMenu82.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu82.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton445.Caption = "Deposit Interest Rate (%)"
    Me.AdxRibbonButton445.Description = "Availability: All"
    Me.AdxRibbonButton445.Id = "adxRibbonButton_a22c7c0aa3b54a1bac9e13106d46f411"
    Me.AdxRibbonButton445.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton445.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton446.Caption = "GDP (current US$)"
    Me.AdxRibbonButton446.Description = "Availability: All"
    Me.AdxRibbonButton446.Id = "adxRibbonButton_3483dbbf43ff447589c4453a5b1dfa9c"
    Me.AdxRibbonButton446.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton446.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton447.Caption = "GNI (current US$)"
    Me.AdxRibbonButton447.Description = "Availability: All"
    Me.AdxRibbonButton447.Id = "adxRibbonButton_3e9422019fdc4e7991f6143ef91fedbb"
    Me.AdxRibbonButton447.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton447.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton448.Caption = "Labor force, total"
    Me.AdxRibbonButton448.Description = "Availability: All"
    Me.AdxRibbonButton448.Id = "adxRibbonButton_13271e01d90245199c60a5d9f74a4c21"
    Me.AdxRibbonButton448.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton448.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton449.Caption = "Total Reserves"
    Me.AdxRibbonButton449.Description = "Availability: All"
    Me.AdxRibbonButton449.Id = "adxRibbonButton_736d5c53904f492ba72683098e2cb8b5"
    Me.AdxRibbonButton449.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton449.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu83.Caption = "United Kingdom"
    Me.AdxRibbonMenu83.Controls.Add(Me.AdxRibbonButton450)
    Me.AdxRibbonMenu83.Controls.Add(Me.AdxRibbonButton451)
    Me.AdxRibbonMenu83.Controls.Add(Me.AdxRibbonButton452)
    Me.AdxRibbonMenu83.Controls.Add(Me.AdxRibbonButton453)
    Me.AdxRibbonMenu83.Controls.Add(Me.AdxRibbonButton454)
    Me.AdxRibbonMenu83.Id = "adxRibbonMenu_757568bf1e914a458930eca1be40fc43"
    Me.AdxRibbonMenu83.Image = 29
    Me.AdxRibbonMenu83.ImageList = Me.ImageList1
    Me.AdxRibbonMenu83.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu83.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton450.Caption = "Deposit Interest Rate (%)"
    Me.AdxRibbonButton450.Description = "Availability: All"
    Me.AdxRibbonButton450.Id = "adxRibbonButton_ed10bb0fbf88479ca63ad97cb1813c7b"
    Me.AdxRibbonButton450.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton450.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton451.Caption = "GDP (current US$)"
    Me.AdxRibbonButton451.Description = "Availability: All"
    Me.AdxRibbonButton451.Id = "adxRibbonButton_29483579a2234bf58e9ad7b721392c35"
    Me.AdxRibbonButton451.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton451.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton452.Caption = "GNI (current US$)"
    Me.AdxRibbonButton452.Description = "Availability: All"
    Me.AdxRibbonButton452.Id = "adxRibbonButton_953196775e1448df8794079d64c85dfa"
    Me.AdxRibbonButton452.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton452.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton453.Caption = "Labor force, total"
    Me.AdxRibbonButton453.Description = "Availability: All"
    Me.AdxRibbonButton453.Id = "adxRibbonButton_b4b75a3fee8e46cc9775cd7d6fac8118"
    Me.AdxRibbonButton453.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton453.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton454.Caption = "Total Reserves"
    Me.AdxRibbonButton454.Description = "Availability: All"
    Me.AdxRibbonButton454.Id = "adxRibbonButton_02ceda7c7b9a4442b58869f433668b86"
    Me.AdxRibbonButton454.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton454.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu84.Caption = "United States"
    Me.AdxRibbonMenu84.Controls.Add(Me.AdxRibbonButton455)
    Me.AdxRibbonMenu84.Controls.Add(Me.AdxRibbonButton456)
    Me.AdxRibbonMenu84.Controls.Add(Me.AdxRibbonButton457)
    Me.AdxRibbonMenu84.Controls.Add(Me.AdxRibbonButton458)
    Me.AdxRibbonMenu84.Controls.Add(Me.AdxRibbonButton459)
    Me.AdxRibbonMenu84.Id = "adxRibbonMenu_f27c7d960a3a4f429b82ec3b676e491d"
    Me.AdxRibbonMenu84.Image = 28
    Me.AdxRibbonMenu84.ImageList = Me.ImageList1
    Me.AdxRibbonMenu84.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu84.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton455.Caption = "Deposit Interest Rate (%)"
    Me.AdxRibbonButton455.Description = "Availability: All"
    Me.AdxRibbonButton455.Id = "adxRibbonButton_581de6b1cdb448baa3fba1e431bcb25f"
    Me.AdxRibbonButton455.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton455.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton456.Caption = "GDP (current US$)"
    Me.AdxRibbonButton456.Description = "Availability: All"
    Me.AdxRibbonButton456.Id = "adxRibbonButton_f0104ee16426416f93f2614710664e7e"
    Me.AdxRibbonButton456.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton456.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton457.Caption = "GNI (current US$)"
    Me.AdxRibbonButton457.Description = "Availability: All"
    Me.AdxRibbonButton457.Id = "adxRibbonButton_a81cad77483c45949039e12297c47066"
    Me.AdxRibbonButton457.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton457.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton458.Caption = "Labor force, total"
    Me.AdxRibbonButton458.Description = "Availability: All"
    Me.AdxRibbonButton458.Id = "adxRibbonButton_565dbd9287d141ca87f700d6de363432"
    Me.AdxRibbonButton458.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton458.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton459.Caption = "Total Reserves"
    Me.AdxRibbonButton459.Description = "Availability: All"
    Me.AdxRibbonButton459.Id = "adxRibbonButton_ab8cb5c820b740b08d64e4eebaec2313"
    Me.AdxRibbonButton459.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton459.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton349.Caption = "Federal Reserve"
    Me.AdxRibbonButton349.Id = "adxRibbonButton_fcb8d74c774a419d9db00dc4f32dae6a"
    Me.AdxRibbonButton349.Image = 52
    Me.AdxRibbonButton349.ImageList = Me.ImageList1
    Me.AdxRibbonButton349.ImageTransparentColor = System.Drawing.Color.LightGray
    Me.AdxRibbonButton349.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenuSeparator3.Caption = "Other"
    Me.AdxRibbonMenuSeparator3.Id = "adxRibbonMenuSeparator_61d9196ffe384034883d83d4c4bf5865"
    Me.AdxRibbonMenuSeparator3.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton378.Caption = "All Available Economic Data Sets"
    Me.AdxRibbonButton378.Id = "adxRibbonButton_98e6f422091e4d8a9b3429aefe9631c5"
    Me.AdxRibbonButton378.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton378.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton999.Caption = "Optional Arguments"
    Me.AdxRibbonButton999.Description = "If Checked, You have activated one or more Optional Arguments"
    Me.AdxRibbonButton999.Id = "adxRibbonButton_2406a93cf28b484db8a5dbcf3a357a94"
    Me.AdxRibbonButton999.Image = 0
    Me.AdxRibbonButton999.ImageList = Me.ImageList3
    Me.AdxRibbonButton999.ImageTransparentColor = System.Drawing.Color.LightGray
    Me.AdxRibbonButton999.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu21.Caption = "Commodity Fields"
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu62)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu49)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu22)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu23)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu24)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu27)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu25)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu26)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenu67)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonButton348)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonMenuSeparator4)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonButton379)
    Me.AdxRibbonMenu21.Controls.Add(Me.AdxRibbonButton1000)
    Me.AdxRibbonMenu21.Id = "adxRibbonMenu_59e1dc605fb647c69d683ec367d72602"
    Me.AdxRibbonMenu21.Image = 15
    Me.AdxRibbonMenu21.ImageList = Me.ImageList1
    Me.AdxRibbonMenu21.ImageTransparentColor = System.Drawing.Color.LightGray
    Me.AdxRibbonMenu21.ItemSize = CType(1,AddinExpress.MSO.ADXRibbonXItemSize)
    Me.AdxRibbonMenu21.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu21.ScreenTip = "A Curated List of Common Commodities Data Sets"
    Me.AdxRibbonMenu21.SuperTip = "(Accessed through the HistoricalData function)"
    Me.AdxRibbonMenu62.Caption = "Baltic Exchange Data"
    Me.AdxRibbonMenu62.Controls.Add(Me.AdxRibbonButton970)
    Me.AdxRibbonMenu62.Controls.Add(Me.AdxRibbonButton971)
    Me.AdxRibbonMenu62.Controls.Add(Me.AdxRibbonButton972)
    Me.AdxRibbonMenu62.Controls.Add(Me.AdxRibbonButton973)
    Me.AdxRibbonMenu62.Id = "adxRibbonMenu_2985c59a7adc4bb9ac4f9ca1882790f0"
    Me.AdxRibbonMenu62.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu62.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton970.Caption = "Baltic Supramax Index"
    Me.AdxRibbonButton970.Id = "adxRibbonButton_43aaff09142e4c86b083d995ed439f00"
    Me.AdxRibbonButton970.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton970.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton971.Caption = "Baltic Dry Index"
    Me.AdxRibbonButton971.Id = "adxRibbonButton_2c848c632b73400e88c99ba341dd9831"
    Me.AdxRibbonButton971.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton971.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton972.Caption = "Baltic Panamax Index"
    Me.AdxRibbonButton972.Id = "adxRibbonButton_e6d6da96b78a4ede8d0b64734142e082"
    Me.AdxRibbonButton972.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton972.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton973.Caption = "Baltic Capesize Index"
    Me.AdxRibbonButton973.Id = "adxRibbonButton_033764cb52a54eefb4e1a84f2283fd87"
    Me.AdxRibbonButton973.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton973.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu49.Caption = "Baker Hughes Rig Count"
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton966)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton967)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton968)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton969)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton974)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton975)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton976)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton977)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton978)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton979)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton980)
    Me.AdxRibbonMenu49.Controls.Add(Me.AdxRibbonButton981)
    Me.AdxRibbonMenu49.Id = "adxRibbonMenu_2338f6a913ea487bb0a6716a99d86a4f"
    Me.AdxRibbonMenu49.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu49.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton966.Caption = "BAKER HUGHES CANADIAN OIL-GAS SPLIT"
    Me.AdxRibbonButton966.Id = "adxRibbonButton_a35c1a921c7249fda584ebb3de43068b"
    Me.AdxRibbonButton966.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton966.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton967.Caption = "BAKER HUGHES OIL-GAS SPLIT"
    Me.AdxRibbonButton967.Id = "adxRibbonButton_7afd2f4eb63447568d2c63d7f9ace6bb"
    Me.AdxRibbonButton967.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton967.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton968.Caption = "GULF OF MEXICO OIL - GAS SPLIT"
    Me.AdxRibbonButton968.Id = "adxRibbonButton_ce901346a16c4ce485be455606e6661d"
    Me.AdxRibbonButton968.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton968.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton969.Caption = "RIGS BY BASIN - TOTAL US RIG COUNT"
    Me.AdxRibbonButton969.Id = "adxRibbonButton_c6165a87baa447bf91be85e93360e836"
    Me.AdxRibbonButton969.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton969.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton974.Caption = "RIGS BY PROVINCE - TOTAL CANADA - LAND"
    Me.AdxRibbonButton974.Id = "adxRibbonButton_56ccb520c7e947b9b15c083230b8fa12"
    Me.AdxRibbonButton974.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton974.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton975.Caption = "RIGS BY PROVINCE - TOTAL CANADA - OFFSHORE"
    Me.AdxRibbonButton975.Id = "adxRibbonButton_0a8fd5f8047f4221baf23c90b1e87294"
    Me.AdxRibbonButton975.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton975.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton976.Caption = "RIGS BY PROVINCE - TOTAL CANADA - TOTAL"
    Me.AdxRibbonButton976.Id = "adxRibbonButton_76e5f6d5bae04736965fc71a5821b9af"
    Me.AdxRibbonButton976.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton976.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton977.Caption = "RIGS BY STATE - TEXAS - OFFSHORE"
    Me.AdxRibbonButton977.Id = "adxRibbonButton_52a3c93b47b744a8add5063fd2158274"
    Me.AdxRibbonButton977.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton977.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton978.Caption = "RIGS BY STATE - TOTAL - TOTAL"
    Me.AdxRibbonButton978.Id = "adxRibbonButton_cc38aab8fc70430a873c0b141e751352"
    Me.AdxRibbonButton978.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton978.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton979.Caption = "RIGS BY STATE - TOTAL US - LAND"
    Me.AdxRibbonButton979.Id = "adxRibbonButton_08e9c4c602bd4155a618ee034cb89bc4"
    Me.AdxRibbonButton979.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton979.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton980.Caption = "RIGS BY STATE - TOTAL US - OFFSHORE"
    Me.AdxRibbonButton980.Id = "adxRibbonButton_f2b6f515e5164ba8a208030367193b97"
    Me.AdxRibbonButton980.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton980.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton981.Caption = "US DRILL COUNT BY TRAJECTORY"
    Me.AdxRibbonButton981.Id = "adxRibbonButton_c22e41f9e6ec4537abf2cfca937c1e23"
    Me.AdxRibbonButton981.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton981.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu22.Caption = "Johnson Matthey"
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton53)
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton368)
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton370)
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton371)
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton372)
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton375)
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton381)
    Me.AdxRibbonMenu22.Controls.Add(Me.AdxRibbonButton472)
    Me.AdxRibbonMenu22.Id = "adxRibbonMenu_3daaeb8da7a04cfa8e3c9f328f622f78"
    Me.AdxRibbonMenu22.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu22.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton53.Caption = "Platinum Prices"
    Me.AdxRibbonButton53.Id = "adxRibbonButton_18919a035cff42e480188a255de29bde"
    Me.AdxRibbonButton53.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton53.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton368.Caption = "Palladium Prices"
    Me.AdxRibbonButton368.Id = "adxRibbonButton_e3adb123dfb0428e819c68d50680fe99"
    Me.AdxRibbonButton368.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton368.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton370.Caption = "Rhodium Prices"
    Me.AdxRibbonButton370.Id = "adxRibbonButton_66a6a9a32d0b4a1d9809dabe250098fa"
    Me.AdxRibbonButton370.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton370.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton371.Caption = "Iridium Prices"
    Me.AdxRibbonButton371.Id = "adxRibbonButton_46a424bfcca94151a255ec8a8a1c1257"
    Me.AdxRibbonButton371.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton371.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton372.Caption = "Ruthenium Prices"
    Me.AdxRibbonButton372.Id = "adxRibbonButton_69b998f316414bbeb074188c36b354b2"
    Me.AdxRibbonButton372.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton372.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton375.Caption = "Platinum Supply Sources and Demand"
    Me.AdxRibbonButton375.Id = "adxRibbonButton_b839c5a0eb114626a4d2f361ddbe8117"
    Me.AdxRibbonButton375.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton375.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton381.Caption = "Palladium Supply Sources and Demand"
    Me.AdxRibbonButton381.Id = "adxRibbonButton_d6c1885d5f8e4601910ce3992a252f4c"
    Me.AdxRibbonButton381.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton381.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton472.Caption = "Rhodium Supply Sources and Demand"
    Me.AdxRibbonButton472.Id = "adxRibbonButton_84e4489074514e9a8cd60a850593505e"
    Me.AdxRibbonButton472.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton472.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu23.Caption = "Top Flight Grain Co-Operative"
    Me.AdxRibbonMenu23.Controls.Add(Me.AdxRibbonButton473)
    Me.AdxRibbonMenu23.Controls.Add(Me.AdxRibbonButton474)
    Me.AdxRibbonMenu23.Id = "adxRibbonMenu_2c1f768b9d14482581a8dacdd0bf2612"
    Me.AdxRibbonMenu23.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu23.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton473.Caption = "Corn, Top Flight Grain Co-Op"
    Me.AdxRibbonButton473.Id = "adxRibbonButton_ef74e7467e3344e1a6dbca0ae1833202"
    Me.AdxRibbonButton473.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton473.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton474.Caption = "Rice, Top Flight Grain Co-Op"
    Me.AdxRibbonButton474.Id = "adxRibbonButton_096a582cf39b442ca8243e0ce617bc06"
    Me.AdxRibbonButton474.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton474.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu24.Caption = "OPEC"
    Me.AdxRibbonMenu24.Controls.Add(Me.AdxRibbonButton475)
    Me.AdxRibbonMenu24.Id = "adxRibbonMenu_ae97652ab1de4ef9994e4f972a5f1018"
    Me.AdxRibbonMenu24.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu24.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton475.Caption = "OPEC Crude Oil Price"
    Me.AdxRibbonButton475.Id = "adxRibbonButton_0d9ff7a6f50a41349dccd6067a5a35d4"
    Me.AdxRibbonButton475.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton475.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu27.Caption = "IMF Commodities"
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton491)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton492)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton493)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton494)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton495)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton496)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton497)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton498)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton499)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton500)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton501)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton502)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton503)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton504)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton505)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton506)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton507)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton508)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton509)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton510)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton511)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton512)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton513)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton514)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton515)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton516)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton517)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton518)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton519)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton520)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton521)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton522)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton523)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton524)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton525)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton526)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton527)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton528)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton529)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton530)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton531)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton532)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton533)
    Me.AdxRibbonMenu27.Controls.Add(Me.AdxRibbonButton534)
    Me.AdxRibbonMenu27.Id = "adxRibbonMenu_fbc2282b79914e649509608f44e7c09b"
    Me.AdxRibbonMenu27.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu27.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton491.Caption = "BANANAS (IMF)"
    Me.AdxRibbonButton491.Id = "adxRibbonButton_560cf5a1d299407eb94afeae47756d4a"
    Me.AdxRibbonButton491.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton491.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton492.Caption = "BARLEY, WESTERN CANADA (IMF)"
    Me.AdxRibbonButton492.Id = "adxRibbonButton_ad0aad70480248ff9f61892f6c54aa93"
    Me.AdxRibbonButton492.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton492.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton493.Caption = "CATTLE, BEEF (IMF)"
    Me.AdxRibbonButton493.Id = "adxRibbonButton_24d481ddd85f4ed191d992e0b91bd962"
    Me.AdxRibbonButton493.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton493.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton494.Caption = "COAL (IMF)"
    Me.AdxRibbonButton494.Id = "adxRibbonButton_5cf3df7eaea142c19d78aa5c5c3fbc75"
    Me.AdxRibbonButton494.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton494.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton495.Caption = "COCOA BEANS (IMF)"
    Me.AdxRibbonButton495.Id = "adxRibbonButton_6a979ce4f675466cb830f8dd5d5e7ae6"
    Me.AdxRibbonButton495.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton495.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton496.Caption = "ARABICA COFFEE (IMF)"
    Me.AdxRibbonButton496.Id = "adxRibbonButton_e9d5c7a838934fa1a990f7bf5c0e459c"
    Me.AdxRibbonButton496.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton496.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton497.Caption = "ROBUSTA COFFEE (IMF)"
    Me.AdxRibbonButton497.Id = "adxRibbonButton_7fd95a0d01bf4132917eb81623f2af0f"
    Me.AdxRibbonButton497.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton497.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton498.Caption = "COPPER (IMF)"
    Me.AdxRibbonButton498.Id = "adxRibbonButton_accf8775cae64913ba98f72c15ed269e"
    Me.AdxRibbonButton498.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton498.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton499.Caption = "COTTON (IMF)"
    Me.AdxRibbonButton499.Id = "adxRibbonButton_e7e6c36dd9094d86b05f3818ebc9c832"
    Me.AdxRibbonButton499.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton499.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton500.Caption = "FISHMEAL (IMF)"
    Me.AdxRibbonButton500.Id = "adxRibbonButton_3e09dda4a5fd429388ae8b54c01b0398"
    Me.AdxRibbonButton500.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton500.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton501.Caption = "GROUNDNUTS (PEANUTS) (IMF)"
    Me.AdxRibbonButton501.Id = "adxRibbonButton_77d82eedb74c409dae463d3c89d2f857"
    Me.AdxRibbonButton501.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton501.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton502.Caption = "CATTLE, HIDES, CHICAGO (IMF)"
    Me.AdxRibbonButton502.Id = "adxRibbonButton_0c6a7468c0ed4a3c90474daaa54146b0"
    Me.AdxRibbonButton502.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton502.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton503.Caption = "IRON ORE, TIANJIN (IMF)"
    Me.AdxRibbonButton503.Id = "adxRibbonButton_58f36e0f831d47b9ba7209250872c3b7"
    Me.AdxRibbonButton503.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton503.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton504.Caption = "FATS, LAMB (IMF)"
    Me.AdxRibbonButton504.Id = "adxRibbonButton_ddf4f5039e2c4863967dea9ca112ac8b"
    Me.AdxRibbonButton504.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton504.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton505.Caption = "LEAD (IMF)"
    Me.AdxRibbonButton505.Id = "adxRibbonButton_4f74ad661be54e5fb4e119fe1a51be5a"
    Me.AdxRibbonButton505.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton505.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton506.Caption = "SOFT LOGS (IMF)"
    Me.AdxRibbonButton506.Id = "adxRibbonButton_887ddc63fbcb4a539e5446509f0b8bc8"
    Me.AdxRibbonButton506.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton506.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton507.Caption = "HARD LOGS (IMF)"
    Me.AdxRibbonButton507.Id = "adxRibbonButton_d26847651fef45258360cd36d898765e"
    Me.AdxRibbonButton507.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton507.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton508.Caption = "GERMANY NATURAL GAS (IMF)"
    Me.AdxRibbonButton508.Id = "adxRibbonButton_670042bd58204f05aee7177977ed6703"
    Me.AdxRibbonButton508.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton508.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton509.Caption = "JAPAN NATURAL GAS (IMF)"
    Me.AdxRibbonButton509.Id = "adxRibbonButton_d76fe5e7861746f1aba6f6cce3608330"
    Me.AdxRibbonButton509.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton509.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton510.Caption = "HENRY HUB NATURAL GAS (IMF)"
    Me.AdxRibbonButton510.Id = "adxRibbonButton_25365888ba5c4e59a3afc9552a840b9c"
    Me.AdxRibbonButton510.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton510.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton511.Caption = "NICKEL (IMF)"
    Me.AdxRibbonButton511.Id = "adxRibbonButton_8f2d8fbbaac148c2870005f8e39eb9f6"
    Me.AdxRibbonButton511.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton511.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton512.Caption = "BLENDED CRUDE OIL (IMF)"
    Me.AdxRibbonButton512.Id = "adxRibbonButton_9628bb92b4c0438fb027c39cfad068d9"
    Me.AdxRibbonButton512.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton512.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton513.Caption = "BRENT CRUDE OIL (IMF)"
    Me.AdxRibbonButton513.Id = "adxRibbonButton_9101ddb613024778b77879a8501001e9"
    Me.AdxRibbonButton513.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton513.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton514.Caption = "DUBAI CRUDE OIL (IMF)"
    Me.AdxRibbonButton514.Id = "adxRibbonButton_8d8fc868ffda40a99d1227384a8feb5f"
    Me.AdxRibbonButton514.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton514.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton515.Caption = "WTI CRUDE OIL (IMF)"
    Me.AdxRibbonButton515.Id = "adxRibbonButton_683504b913ae4a95943042759c345a32"
    Me.AdxRibbonButton515.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton515.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton516.Caption = "OLIVE OIL (IMF)"
    Me.AdxRibbonButton516.Id = "adxRibbonButton_2e066da4d3d64ca4b8fc48e496a63f31"
    Me.AdxRibbonButton516.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton516.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton517.Caption = "ORANGES (IMF)"
    Me.AdxRibbonButton517.Id = "adxRibbonButton_82fd80a92eba4df4a2bcabcfe6e539d8"
    Me.AdxRibbonButton517.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton517.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton518.Caption = "PALM OIL (IMF)"
    Me.AdxRibbonButton518.Id = "adxRibbonButton_fa2dd014b3714a97a6bba277acbd17c4"
    Me.AdxRibbonButton518.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton518.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton519.Caption = "PORK, PORK, CHICAGO (IMF)"
    Me.AdxRibbonButton519.Id = "adxRibbonButton_a9ed350dece047bb838006b42d10bcfb"
    Me.AdxRibbonButton519.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton519.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton520.Caption = "POULTY, CHICKEN, GEORGIA (IMF)"
    Me.AdxRibbonButton520.Id = "adxRibbonButton_39d4241f9fff44e3a826d706bf62a5d7"
    Me.AdxRibbonButton520.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton520.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton521.Caption = "RICE, THAILAND (IMF)"
    Me.AdxRibbonButton521.Id = "adxRibbonButton_d11b3f5c21d74f4694a0716e4c34f745"
    Me.AdxRibbonButton521.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton521.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton522.Caption = "RAPESEED OIL (IMF)"
    Me.AdxRibbonButton522.Id = "adxRibbonButton_3d48a076ce1d4114bf276af2b1bae955"
    Me.AdxRibbonButton522.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton522.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton523.Caption = "RUBBER (IMF)"
    Me.AdxRibbonButton523.Id = "adxRibbonButton_39187c85bbb54ee0b47e6253229217fd"
    Me.AdxRibbonButton523.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton523.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton524.Caption = "SALMON (IMF)"
    Me.AdxRibbonButton524.Id = "adxRibbonButton_64daaa9ac8934421abdf1713e74fb808"
    Me.AdxRibbonButton524.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton524.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton525.Caption = "HARD SAWNWOOD (IMF)"
    Me.AdxRibbonButton525.Id = "adxRibbonButton_dde1dd8765f34103b82ad90c95f1daa0"
    Me.AdxRibbonButton525.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton525.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton526.Caption = "SOFT SAWNWOOD (IMF)"
    Me.AdxRibbonButton526.Id = "adxRibbonButton_569142f39b6f4b0d8682bfed538108c8"
    Me.AdxRibbonButton526.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton526.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton527.Caption = "SHRIMP (IMF)"
    Me.AdxRibbonButton527.Id = "adxRibbonButton_79f12857cb964d09acd93cadd91fe90c"
    Me.AdxRibbonButton527.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton527.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton528.Caption = "US IMPORTS SUGAR (IMF)"
    Me.AdxRibbonButton528.Id = "adxRibbonButton_924315ea5b894203832bf310a802f670"
    Me.AdxRibbonButton528.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton528.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton529.Caption = "SUNFLOWER OIL (IMF)"
    Me.AdxRibbonButton529.Id = "adxRibbonButton_121fc80030b54be7a7eb511c6de2c704"
    Me.AdxRibbonButton529.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton529.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton530.Caption = "TEA (IMF)"
    Me.AdxRibbonButton530.Id = "adxRibbonButton_4ae8ad355e2746a296b92ec12fdfe7bc"
    Me.AdxRibbonButton530.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton530.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton531.Caption = "TIN (IMF)"
    Me.AdxRibbonButton531.Id = "adxRibbonButton_4da0e30382a245ab9e66f83e0765f529"
    Me.AdxRibbonButton531.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton531.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton532.Caption = "WHEAT, GULF OF MEXICO (IMF)"
    Me.AdxRibbonButton532.Id = "adxRibbonButton_b161104a79244af0b784f562d481deb0"
    Me.AdxRibbonButton532.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton532.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton533.Caption = "WOOL (IMF)"
    Me.AdxRibbonButton533.Id = "adxRibbonButton_92375efcef7742d5af23cbb5d9560c39"
    Me.AdxRibbonButton533.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton533.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton534.Caption = "ZINC (IMF)"
    Me.AdxRibbonButton534.Id = "adxRibbonButton_8c98b119e5cd46e9ae63ef5f1fac4b83"
    Me.AdxRibbonButton534.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton534.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonMenu25.Caption = "Department of Energy (DOE)"
    Me.AdxRibbonMenu25.Controls.Add(Me.AdxRibbonButton476)
    Me.AdxRibbonMenu25.Controls.Add(Me.AdxRibbonButton477)
    Me.AdxRibbonMenu25.Controls.Add(Me.AdxRibbonButton478)
    Me.AdxRibbonMenu25.Controls.Add(Me.AdxRibbonButton479)
    Me.AdxRibbonMenu25.Controls.Add(Me.AdxRibbonButton480)
    Me.AdxRibbonMenu25.Controls.Add(Me.AdxRibbonButton481)
    Me.AdxRibbonMenu25.Controls.Add(Me.AdxRibbonButton482)
    Me.AdxRibbonMenu25.Id = "adxRibbonMenu_1235367554394e13ad1ea669016c0c43"
    Me.AdxRibbonMenu25.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonMenu25.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
    Me.AdxRibbonButton476.Caption = "US Coals By Region"
    Me.AdxRibbonButton476.Id = "adxRibbonButton_a3f9f2ae58af41448dca8cb7cd47f9b9"
    Me.AdxRibbonButton476.ImageTransparentColor = System.Drawing.Color.Transparent
    Me.AdxRibbonButton476.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
End Sub
#End Region

End Class
