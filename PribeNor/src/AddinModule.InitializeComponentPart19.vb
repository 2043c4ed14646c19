Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports AddinExpress.MSO
Partial Public Class AddinModule
	Inherits AddinExpress.MSO.ADXAddinModule

	#Region "Add-in Express automatic code"
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddinModule))
        Me.AdxRibbonButton477.Caption = "Los Angeles Reformulated RBOB Regular Gasoline Spot"
        Me.AdxRibbonButton477.Id = "adxRibbonButton_2f0d4d2049da4b36b151cbcc99be2fcd"
        Me.AdxRibbonButton477.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton477.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton478
        '
        Me.AdxRibbonButton478.Caption = "U.S. FOB Costs of OPEC Countries Crude Oil"
        Me.AdxRibbonButton478.Id = "adxRibbonButton_06a4725cb97a42c9b155f472c3f8d95b"
        Me.AdxRibbonButton478.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton478.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton479
        '
        Me.AdxRibbonButton479.Caption = "U.S. FOB Costs of Non-OPEC Countries Crude Oil"
        Me.AdxRibbonButton479.Id = "adxRibbonButton_398db4838e214377b38ebe4828d80e02"
        Me.AdxRibbonButton479.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton479.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton480
        '
        Me.AdxRibbonButton480.Caption = "U.S. Landed Costs of Canadian Light Sour Blend Crude Oil"
        Me.AdxRibbonButton480.Id = "adxRibbonButton_5fb8c5d9b54b48fc9c8be6399d4f990e"
        Me.AdxRibbonButton480.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton480.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton481
        '
        Me.AdxRibbonButton481.Caption = "Europe Brent Crude Oil Spot FOB"
        Me.AdxRibbonButton481.Id = "adxRibbonButton_afd8754b24124e15ae6485b4c50ecf3b"
        Me.AdxRibbonButton481.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton481.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton482
        '
        Me.AdxRibbonButton482.Caption = "WTI Crude Oil Spot Cushing, OK FOB"
        Me.AdxRibbonButton482.Id = "adxRibbonButton_f9817f9e4cdb41ef8e35cf5398026368"
        Me.AdxRibbonButton482.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton482.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu26
        '
        Me.AdxRibbonMenu26.Caption = "Shanghai Futures Exchange"
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton483)
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton484)
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton485)
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton486)
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton487)
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton488)
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton489)
        Me.AdxRibbonMenu26.Controls.Add(Me.AdxRibbonButton490)
        Me.AdxRibbonMenu26.Id = "adxRibbonMenu_3f27b520817047e88fcdf59c99d0e6ce"
        Me.AdxRibbonMenu26.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu26.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton483
        '
        Me.AdxRibbonButton483.Caption = "Silver, Shanghai Silver Futures"
        Me.AdxRibbonButton483.Id = "adxRibbonButton_22e183c66d184d70bb17c27a452b7c80"
        Me.AdxRibbonButton483.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton483.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton484
        '
        Me.AdxRibbonButton484.Caption = "Shanghai Aluminum Futures"
        Me.AdxRibbonButton484.Id = "adxRibbonButton_19221d61faeb44dd92c652b3e7b9bff6"
        Me.AdxRibbonButton484.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton484.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton485
        '
        Me.AdxRibbonButton485.Caption = "Gold, Shanghai Gold Futures"
        Me.AdxRibbonButton485.Id = "adxRibbonButton_c80874d0bc254e66b8bb9f5d2943545a"
        Me.AdxRibbonButton485.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton485.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton486
        '
        Me.AdxRibbonButton486.Caption = "Shanghai Copper Futures"
        Me.AdxRibbonButton486.Id = "adxRibbonButton_5a8a2f7b8bd04bdc8162b33a8092f9c7"
        Me.AdxRibbonButton486.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton486.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton487
        '
        Me.AdxRibbonButton487.Caption = "Shanghai Lead Futures"
        Me.AdxRibbonButton487.Id = "adxRibbonButton_7799888566cc45df8592d9ef9c3db8a3"
        Me.AdxRibbonButton487.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton487.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton488
        '
        Me.AdxRibbonButton488.Caption = "Shanghai Steal Rebar Futures"
        Me.AdxRibbonButton488.Id = "adxRibbonButton_de1a8525cb604affba1e910b45602b9f"
        Me.AdxRibbonButton488.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton488.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton489
        '
        Me.AdxRibbonButton489.Caption = "Shanghai Steel Wire Futures"
        Me.AdxRibbonButton489.Id = "adxRibbonButton_56db684f2ec34520a8c7ec6059658c4f"
        Me.AdxRibbonButton489.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton489.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton490
        '
        Me.AdxRibbonButton490.Caption = "Shanghai Zinc Futures"
        Me.AdxRibbonButton490.Id = "adxRibbonButton_3f7341827db04242b79b55461f5f6b7a"
        Me.AdxRibbonButton490.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton490.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu67
        '
        Me.AdxRibbonMenu67.Caption = "Commitment of Traders Report"
        Me.AdxRibbonMenu67.Controls.Add(Me.AdxRibbonMenu68)
        Me.AdxRibbonMenu67.Controls.Add(Me.AdxRibbonMenu70)
        Me.AdxRibbonMenu67.Id = "adxRibbonMenu_491ea5a723d2469aa95abb00aeb736cd"
        Me.AdxRibbonMenu67.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu67.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu68
        '
        Me.AdxRibbonMenu68.Caption = "CFTC"
        Me.AdxRibbonMenu68.Controls.Add(Me.AdxRibbonButton367)
        Me.AdxRibbonMenu68.Id = "adxRibbonMenu_c97de3e220e944f190fdcfb806650065"
        Me.AdxRibbonMenu68.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu68.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton367
        '
        Me.AdxRibbonButton367.Caption = "Most Recent COTR (All Fields)"
        Me.AdxRibbonButton367.Id = "adxRibbonButton_dae2696e87f74dd7870986d5d0295b74"
        Me.AdxRibbonButton367.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton367.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu70
        '
        Me.AdxRibbonMenu70.Caption = "ICE"
        Me.AdxRibbonMenu70.Controls.Add(Me.AdxRibbonButton369)
        Me.AdxRibbonMenu70.Id = "adxRibbonMenu_14117b8e2b2841b490cf27c2f6ac033b"
        Me.AdxRibbonMenu70.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu70.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton369
        '
        Me.AdxRibbonButton369.Caption = "COTR Year-to-Date"
        Me.AdxRibbonButton369.Id = "adxRibbonButton_fbbc4ee34c2b45fba2f4e5a1fcc96d30"
        Me.AdxRibbonButton369.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton369.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton348
        '
        Me.AdxRibbonButton348.Caption = "EIA"
        Me.AdxRibbonButton348.Id = "adxRibbonButton_24454dfcc5ad4298bae068aa43a7ce07"
        Me.AdxRibbonButton348.Image = 8
        Me.AdxRibbonButton348.ImageList = Me.ImageList1
        Me.AdxRibbonButton348.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton348.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenuSeparator4
        '
        Me.AdxRibbonMenuSeparator4.Caption = "Other"
        Me.AdxRibbonMenuSeparator4.Id = "adxRibbonMenuSeparator_b6b5a1bb87d24d7bb6689ee1ab8acb7b"
        Me.AdxRibbonMenuSeparator4.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton379
        '
        Me.AdxRibbonButton379.Caption = "All Available Commodities Datasets"
        Me.AdxRibbonButton379.Id = "adxRibbonButton_abf867667fdb4ca3b51030f53a69c2c3"
        Me.AdxRibbonButton379.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton379.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1000
        '
        Me.AdxRibbonButton1000.Caption = "Optional Arguments"
        Me.AdxRibbonButton1000.Description = "If Checked, You have activated one or more Optional Arguments"
        Me.AdxRibbonButton1000.Id = "adxRibbonButton_2990635044124fcc909ec0a4d8494b9b"
        Me.AdxRibbonButton1000.Image = 0
        Me.AdxRibbonButton1000.ImageList = Me.ImageList3
        Me.AdxRibbonButton1000.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton1000.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu175
        '
        Me.AdxRibbonMenu175.Caption = "Calendars + Reports"
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1083)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1768)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1784)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1085)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1087)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1086)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1779)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonButton1780)
        Me.AdxRibbonMenu175.Controls.Add(Me.AdxRibbonMenu178)
        Me.AdxRibbonMenu175.Id = "adxRibbonMenu_bf7e5597a4794fbd94e9714fcafbdfc7"
        Me.AdxRibbonMenu175.Image = 2
        Me.AdxRibbonMenu175.ImageList = Me.ImageList6
        Me.AdxRibbonMenu175.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu175.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.ADXRibbonXItemSizeLarge
        Me.AdxRibbonMenu175.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1083
        '
        Me.AdxRibbonButton1083.Caption = "Economic Calendar"
        Me.AdxRibbonButton1083.Id = "adxRibbonButton_242749aa6210495990ad62a3f84e8c24"
        Me.AdxRibbonButton1083.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1083.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1083.Visible = False
        '
        'AdxRibbonButton1768
        '
        Me.AdxRibbonButton1768.Caption = "Buybacks"
        Me.AdxRibbonButton1768.Id = "adxRibbonButton_d79fb8b15b9a47d691f4a7de2d9daf9e"
        Me.AdxRibbonButton1768.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1768.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1784
        '
        Me.AdxRibbonButton1784.Caption = "Splits"
        Me.AdxRibbonButton1784.Id = "adxRibbonButton_b4574fc2c1f24379b1461d63cd77fb48"
        Me.AdxRibbonButton1784.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1784.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1085
        '
        Me.AdxRibbonButton1085.Caption = "IPO Calendar"
        Me.AdxRibbonButton1085.Id = "adxRibbonButton_a50bb0a1564644e79b2ce25c2a0e5891"
        Me.AdxRibbonButton1085.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1085.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1087
        '
        Me.AdxRibbonButton1087.Caption = "Dividends Calendar"
        Me.AdxRibbonButton1087.Id = "adxRibbonButton_c95080140e6f45029fe5a8a60db03c36"
        Me.AdxRibbonButton1087.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1087.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1086
        '
        Me.AdxRibbonButton1086.Caption = "Earnings Calendar"
        Me.AdxRibbonButton1086.Id = "adxRibbonButton_6abcc000dea240fc9a224f8e9cdac7fe"
        Me.AdxRibbonButton1086.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1086.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1779
        '
        Me.AdxRibbonButton1779.Caption = "Weekly Natural Gas Report"
        Me.AdxRibbonButton1779.Id = "adxRibbonButton_ac57611c597647348653544281602dfe"
        Me.AdxRibbonButton1779.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1779.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1780
        '
        Me.AdxRibbonButton1780.Caption = "Weekly Oil Report"
        Me.AdxRibbonButton1780.Id = "adxRibbonButton_700ea61acdee4b18b96ee788a0e83fd2"
        Me.AdxRibbonButton1780.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1780.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu178
        '
        Me.AdxRibbonMenu178.Caption = "Commitment of Traders Reports"
        Me.AdxRibbonMenu178.Controls.Add(Me.AdxRibbonMenu179)
        Me.AdxRibbonMenu178.Controls.Add(Me.AdxRibbonMenu180)
        Me.AdxRibbonMenu178.Id = "adxRibbonMenu_c9c2a2e76a0047f198df1b6e3aae98fb"
        Me.AdxRibbonMenu178.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu178.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu179
        '
        Me.AdxRibbonMenu179.Caption = "CFTC"
        Me.AdxRibbonMenu179.Controls.Add(Me.AdxRibbonButton1781)
        Me.AdxRibbonMenu179.Id = "adxRibbonMenu_2608c6c8bc5b43fba36e9fbadad79b0d"
        Me.AdxRibbonMenu179.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu179.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1781
        '
        Me.AdxRibbonButton1781.Caption = "Most Recent COTR (All Fields)"
        Me.AdxRibbonButton1781.Id = "adxRibbonButton_de813be71f794f8d9fbffa0b247d5ca4"
        Me.AdxRibbonButton1781.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1781.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu180
        '
        Me.AdxRibbonMenu180.Caption = "ICE"
        Me.AdxRibbonMenu180.Controls.Add(Me.AdxRibbonButton1783)
        Me.AdxRibbonMenu180.Id = "adxRibbonMenu_a2096a71910f46bfa7180d10ce25f190"
        Me.AdxRibbonMenu180.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu180.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1783
        '
        Me.AdxRibbonButton1783.Caption = "COTR Year-to-Date"
        Me.AdxRibbonButton1783.Id = "adxRibbonButton_c07acee07c3a4531b68972b90188f120"
        Me.AdxRibbonButton1783.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1783.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonSeparator2
        '
        Me.AdxRibbonSeparator2.Id = "adxRibbonSeparator_a71fddacfea3479a8a585a1cc65dc115"
        Me.AdxRibbonSeparator2.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu86
        '
        Me.AdxRibbonMenu86.Caption = "Excel Documents"
        Me.AdxRibbonMenu86.Controls.Add(Me.AdxRibbonButton364)
        Me.AdxRibbonMenu86.Controls.Add(Me.AdxRibbonButton363)
        Me.AdxRibbonMenu86.Controls.Add(Me.AdxRibbonButton365)
        Me.AdxRibbonMenu86.Id = "adxRibbonMenu_5e949989dd6d415d8ac673ec067da8ee"
        Me.AdxRibbonMenu86.Image = 7
        Me.AdxRibbonMenu86.ImageList = Me.ImageList1
        Me.AdxRibbonMenu86.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu86.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.ADXRibbonXItemSizeLarge
        Me.AdxRibbonMenu86.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu86.Size = AddinExpress.MSO.ADXRibbonXControlSize.ADXRibbonXControlSizeLarge
        '
        'AdxRibbonButton364
        '
        Me.AdxRibbonButton364.Caption = "Excel Homepage"
        Me.AdxRibbonButton364.Id = "adxRibbonButton_7dfbb407d26940feb88e8155258caf3f"
        Me.AdxRibbonButton364.Image = 3
        Me.AdxRibbonButton364.ImageList = Me.ImageList2
        Me.AdxRibbonButton364.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton364.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton363
        '
        Me.AdxRibbonButton363.Caption = "How-To-Guide"
        Me.AdxRibbonButton363.Id = "adxRibbonButton_51b583c3112a4ccb825e4ffd224ed54c"
        Me.AdxRibbonButton363.Image = 0
        Me.AdxRibbonButton363.ImageList = Me.ImageList2
        Me.AdxRibbonButton363.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton363.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton365
        '
        Me.AdxRibbonButton365.Caption = "Symbology Guide"
        Me.AdxRibbonButton365.Id = "adxRibbonButton_79a8e8448eec47cf9879d7aa20d03cf2"
        Me.AdxRibbonButton365.Image = 1
        Me.AdxRibbonButton365.ImageList = Me.ImageList2
        Me.AdxRibbonButton365.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton365.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton380
        '
        Me.AdxRibbonButton380.Caption = "Template Library"
        Me.AdxRibbonButton380.Id = "adxRibbonButton_1554bc114473413c98b9c7eb296eb4c4"
        Me.AdxRibbonButton380.Image = 2
        Me.AdxRibbonButton380.ImageList = Me.ImageList2
        Me.AdxRibbonButton380.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton380.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton380.ScreenTip = "Go to the MelmeTor Template Library"
        Me.AdxRibbonButton380.Size = AddinExpress.MSO.ADXRibbonXControlSize.ADXRibbonXControlSizeLarge
        Me.AdxRibbonButton380.SuperTip = "Download MelmeTor's Proprietary Templates"
        '
        'AdxRibbonMenu87
        '
        Me.AdxRibbonMenu87.Caption = "About and Settings"
        Me.AdxRibbonMenu87.Controls.Add(Me.AdxRibbonMenuSeparator9)
        Me.AdxRibbonMenu87.Controls.Add(Me.AdxRibbonMenu88)
        Me.AdxRibbonMenu87.Controls.Add(Me.AdxRibbonMenu89)
        Me.AdxRibbonMenu87.Controls.Add(Me.AdxRibbonButton1113)
        Me.AdxRibbonMenu87.Controls.Add(Me.AdxRibbonMenuSeparator10)
        Me.AdxRibbonMenu87.Controls.Add(Me.AdxRibbonButton538)
        Me.AdxRibbonMenu87.Id = "adxRibbonMenu_67b73d619bed4152943a3739d5f4b2df"
        Me.AdxRibbonMenu87.Image = 21
        Me.AdxRibbonMenu87.ImageList = Me.Greeks
        Me.AdxRibbonMenu87.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu87.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.ADXRibbonXItemSizeLarge
        Me.AdxRibbonMenu87.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu87.ScreenTip = "Learn More and Manipulate Settings"
        Me.AdxRibbonMenu87.Size = AddinExpress.MSO.ADXRibbonXControlSize.ADXRibbonXControlSizeLarge
        '
        'AdxRibbonMenuSeparator9
        '
        Me.AdxRibbonMenuSeparator9.Caption = "Global Ribbon Options"
        Me.AdxRibbonMenuSeparator9.Id = "adxRibbonMenuSeparator_54dbf5f2026d499c8e260c2774851f86"
        Me.AdxRibbonMenuSeparator9.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu88
        '
        Me.AdxRibbonMenu88.Caption = "Real Time Data Options"
        Me.AdxRibbonMenu88.Controls.Add(Me.AdxRibbonCheckBox9)
        Me.AdxRibbonMenu88.Controls.Add(Me.AdxRibbonCheckBox13)
        Me.AdxRibbonMenu88.Id = "adxRibbonMenu_f80d9401a31344788b26b5cec984ce52"
        Me.AdxRibbonMenu88.Image = 0
        Me.AdxRibbonMenu88.ImageList = Me.ImageList3
        Me.AdxRibbonMenu88.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu88.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.ADXRibbonXItemSizeLarge
        Me.AdxRibbonMenu88.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu88.Size = AddinExpress.MSO.ADXRibbonXControlSize.ADXRibbonXControlSizeLarge
        '
        'AdxRibbonCheckBox9
        '
        Me.AdxRibbonCheckBox9.Caption = "Return Report Type"
        Me.AdxRibbonCheckBox9.Id = "adxRibbonCheckBox_3906f2300d2e4096b313884044f139ca"
        Me.AdxRibbonCheckBox9.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonCheckBox13
        '
        Me.AdxRibbonCheckBox13.Caption = "Return Unit"
        Me.AdxRibbonCheckBox13.Id = "adxRibbonCheckBox_6572010faff04075970e2b98f94e1129"
        Me.AdxRibbonCheckBox13.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu89
        '
        Me.AdxRibbonMenu89.Caption = "Historical and Estimate Data Options"
        Me.AdxRibbonMenu89.Controls.Add(Me.AdxRibbonCheckBox5)
        Me.AdxRibbonMenu89.Controls.Add(Me.AdxRibbonCheckBox6)
        Me.AdxRibbonMenu89.Controls.Add(Me.AdxRibbonCheckBox7)
        Me.AdxRibbonMenu89.Controls.Add(Me.AdxRibbonCheckBox8)
        Me.AdxRibbonMenu89.Id = "adxRibbonMenu_cf84cea5dd50477fa6293cda8c6b6abb"
        Me.AdxRibbonMenu89.Image = 0
        Me.AdxRibbonMenu89.ImageList = Me.ImageList3
        Me.AdxRibbonMenu89.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu89.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.ADXRibbonXItemSizeLarge
        Me.AdxRibbonMenu89.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu89.ScreenTip = "Include Optional Arguments in Historical Data Function Commands"
        Me.AdxRibbonMenu89.Size = AddinExpress.MSO.ADXRibbonXControlSize.ADXRibbonXControlSizeLarge
        Me.AdxRibbonMenu89.SuperTip = resources.GetString("AdxRibbonMenu89.SuperTip")
        '
        'AdxRibbonCheckBox5
        '
        Me.AdxRibbonCheckBox5.Caption = "Remove Dates"
        Me.AdxRibbonCheckBox5.Description = "Checking this will Remove the Dates of all HistoricalData Time-Series created by" & _
    " the Ribbon"
        Me.AdxRibbonCheckBox5.Id = "adxRibbonCheckBox_d913f54ff0c945ccbef26cc23a7e2565"
        Me.AdxRibbonCheckBox5.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonCheckBox6
        '
        Me.AdxRibbonCheckBox6.Caption = "Reverse Order"
        Me.AdxRibbonCheckBox6.Description = "Checking this will Reverse the Order of all HistoricalData Time-Series created by" & _
    " the Ribbon"
        Me.AdxRibbonCheckBox6.Id = "adxRibbonCheckBox_8ae3508616f74f2385bd75401f1ccd30"
        Me.AdxRibbonCheckBox6.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonCheckBox7
        '
        Me.AdxRibbonCheckBox7.Caption = "Transpose"
        Me.AdxRibbonCheckBox7.Description = "Checking this will Transpose all HistoricalData Time-Series created by the Ribbon"
        Me.AdxRibbonCheckBox7.Id = "adxRibbonCheckBox_a0619525e9344a0a83308ce4a950201f"
        Me.AdxRibbonCheckBox7.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonCheckBox8
        '
        Me.AdxRibbonCheckBox8.Caption = "Remove Headers"
        Me.AdxRibbonCheckBox8.Description = "Checking this will Remove Column Headers of all HistoricalData Time-Series create" & _
    "d by the Ribbon"
        Me.AdxRibbonCheckBox8.Id = "adxRibbonCheckBox_e0f443dad6d347249f4f383780724fff"
        Me.AdxRibbonCheckBox8.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton1113
        '
        Me.AdxRibbonButton1113.Caption = "Further Refine Global Ribbon Options"
        Me.AdxRibbonButton1113.Id = "adxRibbonButton_eae86f88233a4cda9dec633d3ebc84d1"
        Me.AdxRibbonButton1113.Image = 5
        Me.AdxRibbonButton1113.ImageList = Me.ImageList2
        Me.AdxRibbonButton1113.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton1113.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenuSeparator10
        '
        Me.AdxRibbonMenuSeparator10.Caption = "Other"
        Me.AdxRibbonMenuSeparator10.Id = "adxRibbonMenuSeparator_abc5f332e65c45e986fafccedd6c099c"
        Me.AdxRibbonMenuSeparator10.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton538
        '
        Me.AdxRibbonButton538.Caption = "About"
        Me.AdxRibbonButton538.Id = "adxRibbonButton_6f52f29542d546d5b72ac02e8a4ab021"
        Me.AdxRibbonButton538.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton538.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton54
        '
        Me.AdxRibbonButton54.Caption = "Help                               "
        Me.AdxRibbonButton54.Id = "adxRibbonButton_82bdedfbe45f4fd5b9812d5f5fbda1e5"
        Me.AdxRibbonButton54.Image = 6
        Me.AdxRibbonButton54.ImageList = Me.ImageList1
        Me.AdxRibbonButton54.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton54.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton54.ScreenTip = "Contact Support"
        Me.AdxRibbonButton54.Size = AddinExpress.MSO.ADXRibbonXControlSize.ADXRibbonXControlSizeLarge
        Me.AdxRibbonButton54.SuperTip = "Get Help from our Expert Customer Service Team. 24/7"
        '
        'AdxRibbonSeparator3
        '
        Me.AdxRibbonSeparator3.Id = "adxRibbonSeparator_4a27d521ba2e41b0abf77ba32196790d"
        Me.AdxRibbonSeparator3.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonEditBox1
        '
        Me.AdxRibbonEditBox1.Caption = "Default Symbol"
        Me.AdxRibbonEditBox1.Id = "adxRibbonEditBox_6984a899490a43539d38bf30ea997c6b"
        Me.AdxRibbonEditBox1.Image = 0
        Me.AdxRibbonEditBox1.ImageList = Me.ImageList5
        Me.AdxRibbonEditBox1.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonEditBox1.MaxLength = 500
        Me.AdxRibbonEditBox1.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonEditBox1.ScreenTip = "Change the default ticker that is used in MelmeTor RealtimeData and HistoricalDa" & _
    "ta functions"
        Me.AdxRibbonEditBox1.SizeString = "WWWWWWWW"
        Me.AdxRibbonEditBox1.Text = "AAPL"
        '
        'AdxRibbonLabel1
        '
        Me.AdxRibbonLabel1.Caption = "(Symbol used in Ribbon Formulas)"
        Me.AdxRibbonLabel1.Id = "adxRibbonLabel_6b52440c1665464da0ef1bb965d15dde"
        Me.AdxRibbonLabel1.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton58
        '
        Me.AdxRibbonButton58.Caption = "Search Available Fields for Ticker"
        Me.AdxRibbonButton58.Id = "adxRibbonButton_7c579ee11fab423bbeac6b70025d7fd1"
        Me.AdxRibbonButton58.Image = 1
        Me.AdxRibbonButton58.ImageList = Me.ImageList1
        Me.AdxRibbonButton58.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton58.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonSeparator4
        '
        Me.AdxRibbonSeparator4.Id = "adxRibbonSeparator_6f702196861848a9838b3a6e10d38fb0"
        Me.AdxRibbonSeparator4.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonLabel3
        '
        Me.AdxRibbonLabel3.Caption = "Name: APPLE INC"
        Me.AdxRibbonLabel3.Id = "adxRibbonLabel_c339c4df8acf42c0902a6227cf975b7d"
        Me.AdxRibbonLabel3.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonLabel5
        '
        Me.AdxRibbonLabel5.Caption = "Exchange: NASDAQ"
        Me.AdxRibbonLabel5.Id = "adxRibbonLabel_b6cf7553d0a545e899aaa1512726706c"
        Me.AdxRibbonLabel5.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonLabel4
        '
        Me.AdxRibbonLabel4.Caption = "Industry: 314"
        Me.AdxRibbonLabel4.Id = "adxRibbonLabel_3808957152554815aa5a12762c2a7d98"
        Me.AdxRibbonLabel4.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonDialogBoxLauncher1
        '
        Me.AdxRibbonDialogBoxLauncher1.Id = "adxRibbonDialogBoxLauncher_e2c8418c557045348cec3e8130a12b72"
        Me.AdxRibbonDialogBoxLauncher1.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonDialogBoxLauncher1.ScreenTip = "Launch Ribbon Options"
        '
        'AdxRibbonMenu1
        '
        Me.AdxRibbonMenu1.Caption = "AdxRibbonMenu1"
        Me.AdxRibbonMenu1.Controls.Add(Me.AdxRibbonMenu2)
        Me.AdxRibbonMenu1.Controls.Add(Me.AdxRibbonButton4)
        Me.AdxRibbonMenu1.Id = "adxRibbonMenu_dd83afb0a803451196120ae81c2c9678"
        Me.AdxRibbonMenu1.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu1.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu2
        '
        Me.AdxRibbonMenu2.Caption = "AdxRibbonMenu2"
        Me.AdxRibbonMenu2.Id = "adxRibbonMenu_a99029692eb3478e9b18fca1b744014c"
        Me.AdxRibbonMenu2.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu2.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton4
        '
        Me.AdxRibbonButton4.Caption = "AdxRibbonButton4"
        Me.AdxRibbonButton4.Id = "adxRibbonButton_88c9e8a59381482b870e2d0c785e7082"
        Me.AdxRibbonButton4.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton4.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu3
        '
        Me.AdxRibbonMenu3.Caption = "AdxRibbonMenu1"
        Me.AdxRibbonMenu3.Controls.Add(Me.AdxRibbonMenu4)
        Me.AdxRibbonMenu3.Controls.Add(Me.AdxRibbonButton5)
        Me.AdxRibbonMenu3.Id = "adxRibbonMenu_dd83afb0a803451196120ae81c2c9678"
        Me.AdxRibbonMenu3.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu3.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu4
        '
        Me.AdxRibbonMenu4.Caption = "AdxRibbonMenu2"
        Me.AdxRibbonMenu4.Id = "adxRibbonMenu_a99029692eb3478e9b18fca1b744014c"
        Me.AdxRibbonMenu4.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu4.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton5
        '
        Me.AdxRibbonButton5.Caption = "AdxRibbonButton4"
        Me.AdxRibbonButton5.Id = "adxRibbonButton_88c9e8a59381482b870e2d0c785e7082"
        Me.AdxRibbonButton5.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton5.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton6
        '
        Me.AdxRibbonButton6.Caption = "AdxRibbonButton3"
        Me.AdxRibbonButton6.Id = "adxRibbonButton_68190a362d6d44429cdfa8055111ac6d"
        Me.AdxRibbonButton6.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton6.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton353
        '
        Me.AdxRibbonButton353.Caption = "GDP - CURRENT PRICES, US DOLLARS"
        Me.AdxRibbonButton353.Id = "adxRibbonButton_f15aa294bd2c48b8bcdfa7173cea7611"
        Me.AdxRibbonButton353.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton353.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonButton354
        '
        Me.AdxRibbonButton354.Caption = "GDP - CURRENT PRICES, NATIONAL CURRENCY"
        Me.AdxRibbonButton354.Id = "adxRibbonButton_a8cba447350048018747f1fc17e025d4"
        Me.AdxRibbonButton354.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton354.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'AdxRibbonMenu66
        '
        Me.AdxRibbonMenu66.Caption = "Philippines"
        Me.AdxRibbonMenu66.Id = "adxRibbonMenu_c698a0f834db453392cb277006c356cf"
        Me.AdxRibbonMenu66.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu66.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "checkIcon.jpg")
        '
        'AddinModule
        '
        Me.AddinName = "PribeNor"
        Me.SupportedApps = AddinExpress.MSO.ADXOfficeHostApp.ohaExcel
    End Sub

#End Region
End Class
