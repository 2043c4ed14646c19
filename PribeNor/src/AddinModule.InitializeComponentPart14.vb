Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddinModule))
        Me.AdxRibbonButton1154.Id = "adxRibbonButton_8a9076771fd743abb3b39aed76956c39"
        Me.AdxRibbonButton1154.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1154.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1155.Caption = "Williams %R Oversold"
        Me.AdxRibbonButton1155.Id = "adxRibbonButton_9922adc099124aa39e11433682bdffba"
        Me.AdxRibbonButton1155.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1155.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu71.Caption = "Import Portfolio"
        Me.AdxRibbonMenu71.Controls.Add(Me.AdxRibbonButton358)
        Me.AdxRibbonMenu71.Id = "adxRibbonMenu_00e16e6c573d4daca8b46a7549d2b676"
        Me.AdxRibbonMenu71.Image = 16
        Me.AdxRibbonMenu71.ImageList = Me.Greeks
        Me.AdxRibbonMenu71.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu71.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu71.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu71.ScreenTip = "Import a MelmeTor Portfolio of a Given Name"
        Me.AdxRibbonMenu71.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonMenu71.SuperTip = "=PullPortfolio(Portfolio Name)"
        Me.AdxRibbonButton358.Caption = "Import Your Portfolio"
        Me.AdxRibbonButton358.Description = "Import Your MelmeTor Portfolio of a Given Name"
        Me.AdxRibbonButton358.Id = "adxRibbonButton_82df51c4053448f9933aacb79c289cd6"
        Me.AdxRibbonButton358.Image = 20
        Me.AdxRibbonButton358.ImageList = Me.Greeks
        Me.AdxRibbonButton358.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton358.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton358.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.Greeks.ImageStream = CType(resources.GetObject("Greeks.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.Greeks.TransparentColor = System.Drawing.Color.Transparent
        Me.Greeks.Images.SetKeyName(0,"Delta.png")
        Me.Greeks.Images.SetKeyName(1,"gamma.png")
        Me.Greeks.Images.SetKeyName(2,"vega.png")
        Me.Greeks.Images.SetKeyName(3,"theta.png")
        Me.Greeks.Images.SetKeyName(4,"rho.png")
        Me.Greeks.Images.SetKeyName(5,"charm.png")
        Me.Greeks.Images.SetKeyName(6,"vanna.png")
        Me.Greeks.Images.SetKeyName(7,"veta.png")
        Me.Greeks.Images.SetKeyName(8,"vomma.png")
        Me.Greeks.Images.SetKeyName(9,"color.png")
        Me.Greeks.Images.SetKeyName(10,"speed.png")
        Me.Greeks.Images.SetKeyName(11,"ultima.png")
        Me.Greeks.Images.SetKeyName(12,"zomma.png")
        Me.Greeks.Images.SetKeyName(13,"second.png")
        Me.Greeks.Images.SetKeyName(14,"third.png")
        Me.Greeks.Images.SetKeyName(15,"var.png")
        Me.Greeks.Images.SetKeyName(16,"portfolio.png")
        Me.Greeks.Images.SetKeyName(17,"ATM.png")
        Me.Greeks.Images.SetKeyName(18,"potential val.png")
        Me.Greeks.Images.SetKeyName(19,"Options.png")
        Me.Greeks.Images.SetKeyName(20,"pie-chart-2.png")
        Me.Greeks.Images.SetKeyName(21,"settings.png")
        Me.Greeks.Images.SetKeyName(22,"sigma.png")
        Me.Greeks.Images.SetKeyName(23,"icon_portfolio.png")
        Me.AdxRibbonMenu182.Caption = "Transactions + Holdings"
        Me.AdxRibbonMenu182.Controls.Add(Me.AdxRibbonButton1816)
        Me.AdxRibbonMenu182.Controls.Add(Me.AdxRibbonButton1819)
        Me.AdxRibbonMenu182.Controls.Add(Me.AdxRibbonButton1817)
        Me.AdxRibbonMenu182.Id = "adxRibbonMenu_adb766878bf54995ac4f022e8c70662f"
        Me.AdxRibbonMenu182.Image = 12
        Me.AdxRibbonMenu182.ImageList = Me.ImageList2
        Me.AdxRibbonMenu182.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu182.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu182.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonButton1816.Caption = "Institutional Ownership"
        Me.AdxRibbonButton1816.Id = "adxRibbonButton_f3785f04f1e948dbbe5f556697b5b539"
        Me.AdxRibbonButton1816.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1816.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1819.Caption = "Recent Insider Transactions"
        Me.AdxRibbonButton1819.Id = "adxRibbonButton_3ae70be053ac40b880aab0d4e6afd5d8"
        Me.AdxRibbonButton1819.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1819.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1817.Caption = "Insider Transactions: Calendar View"
        Me.AdxRibbonButton1817.Id = "adxRibbonButton_5a022961039441448f5972ed8e04ce32"
        Me.AdxRibbonButton1817.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1817.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.ha.Caption = "Analytical Toolkit"
        Me.ha.Controls.Add(Me.AdxRibbonMenu69)
        Me.ha.Controls.Add(Me.AdxRibbonMenu97)
        Me.ha.Controls.Add(Me.AdxRibbonMenu65)
        Me.ha.Controls.Add(Me.AdxRibbonMenu100)
        Me.ha.Controls.Add(Me.AdxRibbonMenu181)
        Me.ha.Controls.Add(Me.AdxRibbonButton838)
        Me.ha.Controls.Add(Me.AdxRibbonButton374)
        Me.ha.Id = "adxRibbonMenu_054cae749dca4eb2a9e01d9b67fcb890"
        Me.ha.Image = 43
        Me.ha.ImageList = Me.ImageList1
        Me.ha.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.ha.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.ha.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.ha.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonMenu69.Caption = "Option Tools"
        Me.AdxRibbonMenu69.Controls.Add(Me.AdxRibbonButton1208)
        Me.AdxRibbonMenu69.Controls.Add(Me.AdxRibbonButton1209)
        Me.AdxRibbonMenu69.Controls.Add(Me.AdxRibbonButton360)
        Me.AdxRibbonMenu69.Controls.Add(Me.AdxRibbonMenu43)
        Me.AdxRibbonMenu69.Controls.Add(Me.AdxRibbonMenu93)
        Me.AdxRibbonMenu69.Id = "adxRibbonMenu_f9b61a419dc1467d848b9788e862a0f2"
        Me.AdxRibbonMenu69.Image = 19
        Me.AdxRibbonMenu69.ImageList = Me.Greeks
        Me.AdxRibbonMenu69.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonMenu69.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu69.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1208.Caption = "Option Chain"
        Me.AdxRibbonButton1208.Description = "Displays the Option Chain on a given Ticker. Sorted by Strike"
        Me.AdxRibbonButton1208.Id = "adxRibbonButton_fd08934973be436bbfaaabaa560af86a"
        Me.AdxRibbonButton1208.Image = 45
        Me.AdxRibbonButton1208.ImageList = Me.ImageList1
        Me.AdxRibbonButton1208.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton1208.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1209.Caption = "Implied Volatility Calculator"
        Me.AdxRibbonButton1209.Description = "Calculates BSOPM Implied Volatility in Real-Time"
        Me.AdxRibbonButton1209.Id = "adxRibbonButton_8d715455131f488b9578ad34c4f565ab"
        Me.AdxRibbonButton1209.Image = 44
        Me.AdxRibbonButton1209.ImageList = Me.ImageList1
        Me.AdxRibbonButton1209.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton1209.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton360.Caption = "At-The-Money Implied Volatility"
        Me.AdxRibbonButton360.Description = "Provides the ATM-IV for a Symbol at a given month"
        Me.AdxRibbonButton360.Id = "adxRibbonButton_dee19b7005024b5aa7c2d0ed1d24b9e8"
        Me.AdxRibbonButton360.Image = 17
        Me.AdxRibbonButton360.ImageList = Me.Greeks
        Me.AdxRibbonButton360.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton360.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu43.Caption = "Option Greeks Calculator"
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonButton823)
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonButton824)
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonButton825)
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonButton826)
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonButton827)
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonMenu45)
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonMenu46)
        Me.AdxRibbonMenu43.Controls.Add(Me.AdxRibbonMenu44)
        Me.AdxRibbonMenu43.Description = "Calculates Greeks for a given Option and Vol in Real-Time"
        Me.AdxRibbonMenu43.Id = "adxRibbonMenu_b1080ffa1dca479a85567e87dc31a6c3"
        Me.AdxRibbonMenu43.Image = 46
        Me.AdxRibbonMenu43.ImageList = Me.ImageList1
        Me.AdxRibbonMenu43.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonMenu43.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu43.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton823.Caption = "Delta"
        Me.AdxRibbonButton823.Description = "Availability: Equity Options"
        Me.AdxRibbonButton823.Id = "adxRibbonButton_1372077b1cd54edca000a79230c43f5d"
        Me.AdxRibbonButton823.Image = 0
        Me.AdxRibbonButton823.ImageList = Me.Greeks
        Me.AdxRibbonButton823.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton823.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton824.Caption = "Gamma"
        Me.AdxRibbonButton824.Description = "Availability: Equity Options"
        Me.AdxRibbonButton824.Id = "adxRibbonButton_eb258dea12024f2ab883942b2b6c5fcc"
        Me.AdxRibbonButton824.Image = 1
        Me.AdxRibbonButton824.ImageList = Me.Greeks
        Me.AdxRibbonButton824.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton824.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton825.Caption = "Vega"
        Me.AdxRibbonButton825.Description = "Availability: Equity Options"
        Me.AdxRibbonButton825.Id = "adxRibbonButton_f97558fab6d24320b9f3163bfc6fedee"
        Me.AdxRibbonButton825.Image = 2
        Me.AdxRibbonButton825.ImageList = Me.Greeks
        Me.AdxRibbonButton825.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton825.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton826.Caption = "Theta"
        Me.AdxRibbonButton826.Description = "Availability: Equity Options"
        Me.AdxRibbonButton826.Id = "adxRibbonButton_aac4f110ae08484dbbec680c84e2308f"
        Me.AdxRibbonButton826.Image = 3
        Me.AdxRibbonButton826.ImageList = Me.Greeks
        Me.AdxRibbonButton826.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton826.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton827.Caption = "Rho"
        Me.AdxRibbonButton827.Description = "Availability: Equity Options"
        Me.AdxRibbonButton827.Id = "adxRibbonButton_a91108a4bf2c4254b3e8a8918d0de00b"
        Me.AdxRibbonButton827.Image = 4
        Me.AdxRibbonButton827.ImageList = Me.Greeks
        Me.AdxRibbonButton827.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton827.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu45.Caption = "Second Order Greeks"
        Me.AdxRibbonMenu45.Controls.Add(Me.AdxRibbonButton835)
        Me.AdxRibbonMenu45.Controls.Add(Me.AdxRibbonButton836)
        Me.AdxRibbonMenu45.Controls.Add(Me.AdxRibbonButton830)
        Me.AdxRibbonMenu45.Controls.Add(Me.AdxRibbonButton831)
        Me.AdxRibbonMenu45.Id = "adxRibbonMenu_556d9037d0044b69aa693fd110332c86"
        Me.AdxRibbonMenu45.Image = 13
        Me.AdxRibbonMenu45.ImageList = Me.Greeks
        Me.AdxRibbonMenu45.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonMenu45.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu45.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu45.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonButton835.Caption = "Charm"
        Me.AdxRibbonButton835.Description = "Availability: Equity Options"
        Me.AdxRibbonButton835.Id = "adxRibbonButton_30b0e9e85ec24721b11993c68980be6f"
        Me.AdxRibbonButton835.Image = 5
        Me.AdxRibbonButton835.ImageList = Me.Greeks
        Me.AdxRibbonButton835.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton835.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton836.Caption = "Vanna"
        Me.AdxRibbonButton836.Description = "Availability: Equity Options"
        Me.AdxRibbonButton836.Id = "adxRibbonButton_0fc9daf4a12c43e3b32216b53e208c0f"
        Me.AdxRibbonButton836.Image = 6
        Me.AdxRibbonButton836.ImageList = Me.Greeks
        Me.AdxRibbonButton836.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton836.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton830.Caption = "Veta"
        Me.AdxRibbonButton830.Description = "Availability: Equity Options"
        Me.AdxRibbonButton830.Id = "adxRibbonButton_2d859904b6a64d919acc89600d79707f"
        Me.AdxRibbonButton830.Image = 7
        Me.AdxRibbonButton830.ImageList = Me.Greeks
        Me.AdxRibbonButton830.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton830.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton831.Caption = "Vomma"
        Me.AdxRibbonButton831.Description = "Availability: Equity Options"
        Me.AdxRibbonButton831.Id = "adxRibbonButton_dc472872415740e9a113edcd2a36728e"
        Me.AdxRibbonButton831.Image = 8
        Me.AdxRibbonButton831.ImageList = Me.Greeks
        Me.AdxRibbonButton831.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton831.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu46.Caption = "Third Order Greeks"
        Me.AdxRibbonMenu46.Controls.Add(Me.AdxRibbonButton832)
        Me.AdxRibbonMenu46.Controls.Add(Me.AdxRibbonButton833)
        Me.AdxRibbonMenu46.Controls.Add(Me.AdxRibbonButton834)
        Me.AdxRibbonMenu46.Controls.Add(Me.AdxRibbonButton837)
        Me.AdxRibbonMenu46.Id = "adxRibbonMenu_e4ba587314d040ddaa4f03f304d62ae9"
        Me.AdxRibbonMenu46.Image = 14
        Me.AdxRibbonMenu46.ImageList = Me.Greeks
        Me.AdxRibbonMenu46.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonMenu46.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu46.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu46.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonButton832.Caption = "Color"
        Me.AdxRibbonButton832.Description = "Availability: Equity Options"
        Me.AdxRibbonButton832.Id = "adxRibbonButton_42854bcaf1ba4696b074d9d5ee50e4eb"
        Me.AdxRibbonButton832.Image = 9
        Me.AdxRibbonButton832.ImageList = Me.Greeks
        Me.AdxRibbonButton832.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton832.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton833.Caption = "Speed"
        Me.AdxRibbonButton833.Description = "Availability: Equity Options"
        Me.AdxRibbonButton833.Id = "adxRibbonButton_dd33b691f0614be3bb1f614a2bc7d330"
        Me.AdxRibbonButton833.Image = 10
        Me.AdxRibbonButton833.ImageList = Me.Greeks
        Me.AdxRibbonButton833.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton833.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton834.Caption = "Ultima"
        Me.AdxRibbonButton834.Description = "Availability: Equity Options"
        Me.AdxRibbonButton834.Id = "adxRibbonButton_70b41e9f37da4406b1a94fc66a0e56cb"
        Me.AdxRibbonButton834.Image = 11
        Me.AdxRibbonButton834.ImageList = Me.Greeks
        Me.AdxRibbonButton834.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton834.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton837.Caption = "Zomma"
        Me.AdxRibbonButton837.Description = "Availability: Equity Options"
        Me.AdxRibbonButton837.Id = "adxRibbonButton_9877c48ae12a493da1c4ce2ca3ebfe3a"
        Me.AdxRibbonButton837.Image = 12
        Me.AdxRibbonButton837.ImageList = Me.Greeks
        Me.AdxRibbonButton837.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton837.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu44.Caption = "Intermediate Calculations"
        Me.AdxRibbonMenu44.Controls.Add(Me.AdxRibbonButton828)
        Me.AdxRibbonMenu44.Controls.Add(Me.AdxRibbonButton829)
        Me.AdxRibbonMenu44.Id = "adxRibbonMenu_7d426bdcebbf45a08d3aa0caa49d58f5"
        Me.AdxRibbonMenu44.Image = 19
        Me.AdxRibbonMenu44.ImageList = Me.ImageList1
        Me.AdxRibbonMenu44.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonMenu44.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton828.Caption = "d1"
        Me.AdxRibbonButton828.Description = "Availability: Equity Options"
        Me.AdxRibbonButton828.Id = "adxRibbonButton_28a767f223ff4bdd97716492317f929c"
        Me.AdxRibbonButton828.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton828.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton829.Caption = "d2"
        Me.AdxRibbonButton829.Description = "Availability: Equity Options"
        Me.AdxRibbonButton829.Id = "adxRibbonButton_0425f0036cf7435690cc65e63d174a90"
        Me.AdxRibbonButton829.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton829.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu93.Caption = "Theoretical Value"
        Me.AdxRibbonMenu93.Controls.Add(Me.AdxRibbonButton362)
        Me.AdxRibbonMenu93.Controls.Add(Me.AdxRibbonButton1044)
        Me.AdxRibbonMenu93.Id = "adxRibbonMenu_bf19aec87e6641b38e56edc6578109c1"
        Me.AdxRibbonMenu93.Image = 18
        Me.AdxRibbonMenu93.ImageList = Me.Greeks
        Me.AdxRibbonMenu93.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonMenu93.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton362.Caption = "Black Scholes Value"
        Me.AdxRibbonButton362.Id = "adxRibbonButton_72104105dca84963b8f407ea9f90eebc"
        Me.AdxRibbonButton362.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton362.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1044.Caption = "Binomial Value"
        Me.AdxRibbonButton1044.Id = "adxRibbonButton_7cfe1f75d4e44d529415fb97edbdc272"
        Me.AdxRibbonButton1044.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1044.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu97.Caption = "Futures Tools"
        Me.AdxRibbonMenu97.Controls.Add(Me.AdxRibbonButton1064)
        Me.AdxRibbonMenu97.Controls.Add(Me.AdxRibbonButton1065)
        Me.AdxRibbonMenu97.Id = "adxRibbonMenu_5c56e4970b9242cb84be17180c7eb14a"
        Me.AdxRibbonMenu97.Image = 14
        Me.AdxRibbonMenu97.ImageList = Me.ImageList1
        Me.AdxRibbonMenu97.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu97.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1064.Caption = "Futures Strip"
        Me.AdxRibbonButton1064.Description = "Availability: Futures"
        Me.AdxRibbonButton1064.Id = "adxRibbonButton_b76b5f8c6721468f9a5bbd4f8df514ac"
        Me.AdxRibbonButton1064.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1064.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1065.Caption = "Historic Futures Strip"
        Me.AdxRibbonButton1065.Description = "Availability: Futures"
        Me.AdxRibbonButton1065.Id = "adxRibbonButton_a2d86b351bdb4b63b8a2371e1215477e"
        Me.AdxRibbonButton1065.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1065.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu65.Caption = "Risk Management Tools"
        Me.AdxRibbonMenu65.Controls.Add(Me.AdxRibbonButton994)
        Me.AdxRibbonMenu65.Controls.Add(Me.AdxRibbonButton68)
        Me.AdxRibbonMenu65.Id = "adxRibbonMenu_e2313d4a59f54141a23c1062dcdedb56"
        Me.AdxRibbonMenu65.Image = 48
        Me.AdxRibbonMenu65.ImageList = Me.ImageList1
        Me.AdxRibbonMenu65.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu65.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu65.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu65.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonButton994.Caption = "Value at Risk (Historical)"
        Me.AdxRibbonButton994.Id = "adxRibbonButton_0750e83caab74cb3b6755304b24942de"
        Me.AdxRibbonButton994.Image = 17
        Me.AdxRibbonButton994.ImageList = Me.ImageList1
        Me.AdxRibbonButton994.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton994.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton68.Caption = "Value at Risk (Parametric)"
        Me.AdxRibbonButton68.Id = "adxRibbonButton_90989fb50c6147029dd751830eb5d732"
        Me.AdxRibbonButton68.Image = 15
        Me.AdxRibbonButton68.ImageList = Me.Greeks
        Me.AdxRibbonButton68.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton68.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu100.Caption = "Econometrics Toolbox"
        Me.AdxRibbonMenu100.Controls.Add(Me.AdxRibbonButton1165)
        Me.AdxRibbonMenu100.Controls.Add(Me.AdxRibbonMenu101)
        Me.AdxRibbonMenu100.Id = "adxRibbonMenu_ddf47425eabd4171b61fd2cc9b0b5ecb"
        Me.AdxRibbonMenu100.Image = 9
        Me.AdxRibbonMenu100.ImageList = Me.ImageList2
        Me.AdxRibbonMenu100.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu100.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1165.Caption = "Beta"
        Me.AdxRibbonButton1165.Id = "adxRibbonButton_688047d1cf1342aba65487f6c2b38d9f"
        Me.AdxRibbonButton1165.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1165.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu101.Caption = "Fama-French Global Factors"
        Me.AdxRibbonMenu101.Controls.Add(Me.AdxRibbonButton1167)
        Me.AdxRibbonMenu101.Controls.Add(Me.AdxRibbonButton1168)
        Me.AdxRibbonMenu101.Controls.Add(Me.AdxRibbonButton1169)
        Me.AdxRibbonMenu101.Controls.Add(Me.AdxRibbonButton1170)
        Me.AdxRibbonMenu101.Controls.Add(Me.AdxRibbonButton1171)
        Me.AdxRibbonMenu101.Controls.Add(Me.AdxRibbonButton1172)
        Me.AdxRibbonMenu101.Id = "adxRibbonMenu_f255a1f5aece4cd893e14f02af378751"
        Me.AdxRibbonMenu101.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu101.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1167.Caption = "Global"
        Me.AdxRibbonButton1167.Id = "adxRibbonButton_c8a9a13f36a64d32aa951bea70d64fba"
        Me.AdxRibbonButton1167.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1167.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1168.Caption = "Global Minus USA"
        Me.AdxRibbonButton1168.Id = "adxRibbonButton_4fee2bca683246638fbec16dcc282ee4"
        Me.AdxRibbonButton1168.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1168.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1169.Caption = "Europe"
        Me.AdxRibbonButton1169.Id = "adxRibbonButton_df080a0d29f14ab9a9a90710daaa3059"
        Me.AdxRibbonButton1169.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1169.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1170.Caption = "Japan"
        Me.AdxRibbonButton1170.Id = "adxRibbonButton_a8de964ad33843449147c7ac9ed212c7"
        Me.AdxRibbonButton1170.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1170.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1171.Caption = "Asia-Pacific Minus Japan"
        Me.AdxRibbonButton1171.Id = "adxRibbonButton_e5e893c9719b4b27ae38c9330d18ba43"
        Me.AdxRibbonButton1171.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1171.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1172.Caption = "North America"
        Me.AdxRibbonButton1172.Id = "adxRibbonButton_f13027dcbf0b4f4a839adce42af81bcd"
        Me.AdxRibbonButton1172.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1172.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu181.Caption = "FX Toolkit"
        Me.AdxRibbonMenu181.Controls.Add(Me.AdxRibbonButton1045)
        Me.AdxRibbonMenu181.Id = "adxRibbonMenu_52c28b7885f641e7b86424f197ce35c2"
        Me.AdxRibbonMenu181.Image = 5
        Me.AdxRibbonMenu181.ImageList = Me.ImageList1
        Me.AdxRibbonMenu181.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu181.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1045.Caption = "FXForwardPoints"
        Me.AdxRibbonButton1045.Id = "adxRibbonButton_5aa8f7b1d72e47e5a46bf0c48463c633"
        Me.AdxRibbonButton1045.ImageList = Me.ImageList1
        Me.AdxRibbonButton1045.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1045.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton838.Caption = "VWAP Calculator"
        Me.AdxRibbonButton838.Id = "adxRibbonButton_ca74dd320119425c8bfaceea6d048980"
        Me.AdxRibbonButton838.Image = 42
        Me.AdxRibbonButton838.ImageList = Me.ImageList1
        Me.AdxRibbonButton838.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton838.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton374.Caption = "Historical Volatility"
        Me.AdxRibbonButton374.Description = "Returns the Realized Volatility of an Asset (Annualized)"
        Me.AdxRibbonButton374.Id = "adxRibbonButton_9cf31565d76b41be9e56eda090080c3a"
        Me.AdxRibbonButton374.Image = 22
        Me.AdxRibbonButton374.ImageList = Me.Greeks
        Me.AdxRibbonButton374.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton374.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu5.Caption = "Economic Fields"
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu162)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu60)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu20)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu51)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu55)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu59)
        Me.AdxRibbonMenu5.Controls.Add(Me.FREDUS)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu7)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu56)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu57)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu48)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu58)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu54)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu50)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenu74)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonButton349)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonMenuSeparator3)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonButton378)
        Me.AdxRibbonMenu5.Controls.Add(Me.AdxRibbonButton999)
        Me.AdxRibbonMenu5.Id = "adxRibbonMenu_654a5cb8df5a4bf1a906fea9a6e84954"
        Me.AdxRibbonMenu5.Image = 5
        Me.AdxRibbonMenu5.ImageList = Me.ImageList1
        Me.AdxRibbonMenu5.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu5.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu5.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu5.ScreenTip = "A Curated List of Common Economic Data Sets"
        Me.AdxRibbonMenu5.SuperTip = "(Accessed through the HistoricalData function)"
        Me.AdxRibbonMenu162.Caption = "Common Interest Rates"
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu163)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu164)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu165)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu166)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu168)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu169)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu170)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu171)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu172)
        Me.AdxRibbonMenu162.Controls.Add(Me.AdxRibbonMenu173)
        Me.AdxRibbonMenu162.Id = "adxRibbonMenu_4753426ea9c44ebfb082e3b76912bcb0"
        Me.AdxRibbonMenu162.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu162.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu163.Caption = "Money Markets"
        Me.AdxRibbonMenu163.Controls.Add(Me.AdxRibbonButton1705)
        Me.AdxRibbonMenu163.Id = "adxRibbonMenu_864511151d8944c9ac67d52e0ec46474"
        Me.AdxRibbonMenu163.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu163.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1705.Caption = "Effective Federal Fund Rate"
        Me.AdxRibbonButton1705.Id = "adxRibbonButton_4cee46c9fb6241e68fffa27f4815e6b3"
        Me.AdxRibbonButton1705.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1705.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu164.Caption = "Treasury Bills"
        Me.AdxRibbonMenu164.Controls.Add(Me.AdxRibbonButton1707)
        Me.AdxRibbonMenu164.Controls.Add(Me.AdxRibbonButton1708)
        Me.AdxRibbonMenu164.Controls.Add(Me.AdxRibbonButton1709)
        Me.AdxRibbonMenu164.Controls.Add(Me.AdxRibbonButton1710)
        Me.AdxRibbonMenu164.Id = "adxRibbonMenu_8b22930ac356451ebb05057bcf88d567"
        Me.AdxRibbonMenu164.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu164.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1707.Caption = "4-Week Bill"
        Me.AdxRibbonButton1707.Id = "adxRibbonButton_3a20a52301fc493083f45d706c0d24c2"
        Me.AdxRibbonButton1707.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1707.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1708.Caption = "3-Month Bill"
        Me.AdxRibbonButton1708.Id = "adxRibbonButton_44ce961689b44b888553caa838fc7ae5"
        Me.AdxRibbonButton1708.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1708.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1709.Caption = "6-Month Bill"
        Me.AdxRibbonButton1709.Id = "adxRibbonButton_02c03e90aff14efb988daddb08cf21ea"
        Me.AdxRibbonButton1709.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1709.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1710.Caption = "1-Year Bill"
        Me.AdxRibbonButton1710.Id = "adxRibbonButton_b48437cec4f14b859a2fa99a899205aa"
        Me.AdxRibbonButton1710.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1710.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu165.Caption = "Treasury Notes and Bonds"
        Me.AdxRibbonMenu165.Controls.Add(Me.AdxRibbonButton1711)
        Me.AdxRibbonMenu165.Controls.Add(Me.AdxRibbonButton1712)
        Me.AdxRibbonMenu165.Controls.Add(Me.AdxRibbonButton1713)
        Me.AdxRibbonMenu165.Controls.Add(Me.AdxRibbonButton1714)
        Me.AdxRibbonMenu165.Controls.Add(Me.AdxRibbonButton1715)
        Me.AdxRibbonMenu165.Controls.Add(Me.AdxRibbonButton1716)
        Me.AdxRibbonMenu165.Controls.Add(Me.AdxRibbonButton1717)
        Me.AdxRibbonMenu165.Id = "adxRibbonMenu_3afd2228c61248358e2d65faca822681"
        Me.AdxRibbonMenu165.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu165.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1711.Caption = "2-Year Treasury Constant Maturity"
        Me.AdxRibbonButton1711.Id = "adxRibbonButton_3f797e40382e4f74b9f60cb292b45319"
        Me.AdxRibbonButton1711.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1711.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1712.Caption = "3-Year Treasury Constant Maturity"
        Me.AdxRibbonButton1712.Id = "adxRibbonButton_b3914644fd59435b9507975b048332ea"
        Me.AdxRibbonButton1712.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1712.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1713.Caption = "5-Year Treasury Constant Maturity"
        Me.AdxRibbonButton1713.Id = "adxRibbonButton_80c41c5b6e5a43c686f47562135476a7"
        Me.AdxRibbonButton1713.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1713.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1714.Caption = "7-Year Treasury Constant Maturity"
        Me.AdxRibbonButton1714.Id = "adxRibbonButton_382c6d45107044c584cb45d1ac4b4b8b"
        Me.AdxRibbonButton1714.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1714.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1715.Caption = "10-Year Treasury Constant Maturity"
        Me.AdxRibbonButton1715.Id = "adxRibbonButton_113294fb476f4372b8c16c8ea5f41cda"
        Me.AdxRibbonButton1715.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1715.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1716.Caption = "20-Year Treasury Constant Maturity"
        Me.AdxRibbonButton1716.Id = "adxRibbonButton_b0ab409f19c7471d8a23670bd5b27b5b"
        Me.AdxRibbonButton1716.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1716.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1717.Caption = "30-Year Treasury Constant Maturity"
        Me.AdxRibbonButton1717.Id = "adxRibbonButton_a0e404175226438aa4d036828b0e56bd"
        Me.AdxRibbonButton1717.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1717.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu166.Caption = "Inflation Protected"
        Me.AdxRibbonMenu166.Controls.Add(Me.AdxRibbonButton1718)
        Me.AdxRibbonMenu166.Controls.Add(Me.AdxRibbonButton1719)
        Me.AdxRibbonMenu166.Controls.Add(Me.AdxRibbonButton1720)
        Me.AdxRibbonMenu166.Controls.Add(Me.AdxRibbonButton1721)
        Me.AdxRibbonMenu166.Controls.Add(Me.AdxRibbonButton1722)
        Me.AdxRibbonMenu166.Id = "adxRibbonMenu_6bea2a59d3c3493a87e2e586031432cf"
        Me.AdxRibbonMenu166.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu166.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1718.Caption = "5-Year TIPS"
        Me.AdxRibbonButton1718.Id = "adxRibbonButton_78768acdc4244296b8b639814945cbea"
        Me.AdxRibbonButton1718.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1718.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1719.Caption = "7-Year TIPS"
        Me.AdxRibbonButton1719.Id = "adxRibbonButton_9a4ec86ac32941eeae5847dade1a2391"
        Me.AdxRibbonButton1719.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1719.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1720.Caption = "10-Year TIPS"
        Me.AdxRibbonButton1720.Id = "adxRibbonButton_3ba0362583c9429cba88f25a38e887be"
        Me.AdxRibbonButton1720.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1720.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1721.Caption = "20-Year TIPS"
        Me.AdxRibbonButton1721.Id = "adxRibbonButton_70b728838a5d4957a0cb32b230451949"
        Me.AdxRibbonButton1721.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1721.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1722.Caption = "30-Year TIPS"
        Me.AdxRibbonButton1722.Id = "adxRibbonButton_62d2e11e9b2542ada5d9522ecec55043"
        Me.AdxRibbonButton1722.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1722.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu168.Caption = "Commercial Paper"
        Me.AdxRibbonMenu168.Controls.Add(Me.AdxRibbonButton1726)
        Me.AdxRibbonMenu168.Controls.Add(Me.AdxRibbonButton1727)
        Me.AdxRibbonMenu168.Controls.Add(Me.AdxRibbonButton1728)
        Me.AdxRibbonMenu168.Controls.Add(Me.AdxRibbonButton1729)
        Me.AdxRibbonMenu168.Id = "adxRibbonMenu_21f9c23aab164f61bc0f512b19b0c3a3"
        Me.AdxRibbonMenu168.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu168.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1726.Caption = "1-MONTH FINANCIAL CP"
        Me.AdxRibbonButton1726.Id = "adxRibbonButton_33c7fe8fe097482584bf5cc6a394d3a1"
        Me.AdxRibbonButton1726.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1726.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1727.Caption = "1-MONTH NON-FINANCIAL CP"
        Me.AdxRibbonButton1727.Id = "adxRibbonButton_248a38558f5841c0b2f9a7142b430e02"
        Me.AdxRibbonButton1727.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1727.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1728.Caption = "3-MONTH FINANCIAL CP"
        Me.AdxRibbonButton1728.Id = "adxRibbonButton_b3f4f704592543d19add2a99fe0f3ab8"
        Me.AdxRibbonButton1728.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1728.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1729.Caption = "3-MONTH NON-FINANCIAL CP"
        Me.AdxRibbonButton1729.Id = "adxRibbonButton_888cec32f5fd4f7999a4cde44d3cc825"
        Me.AdxRibbonButton1729.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1729.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu169.Caption = "Borrowing Rates"
        Me.AdxRibbonMenu169.Controls.Add(Me.AdxRibbonButton1730)
        Me.AdxRibbonMenu169.Controls.Add(Me.AdxRibbonButton1731)
        Me.AdxRibbonMenu169.Controls.Add(Me.AdxRibbonButton1732)
        Me.AdxRibbonMenu169.Controls.Add(Me.AdxRibbonButton1733)
        Me.AdxRibbonMenu169.Id = "adxRibbonMenu_f1281987aa694b73896079782170882c"
        Me.AdxRibbonMenu169.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu169.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1730.Caption = "PRIME RATE"
        Me.AdxRibbonButton1730.Id = "adxRibbonButton_682bdc3d28ce465dbc3f19df496c5c67"
        Me.AdxRibbonButton1730.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1730.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1731.Caption = "NEW CAR FINANCING AVERAGE"
        Me.AdxRibbonButton1731.Id = "adxRibbonButton_0c247b45c1164e12aec603bfdf3f20c6"
        Me.AdxRibbonButton1731.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1731.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1732.Caption = "CREDIT CARDS AVERAGE"
        Me.AdxRibbonButton1732.Id = "adxRibbonButton_b90833566e0b4cd0b00172aad488432b"
        Me.AdxRibbonButton1732.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1732.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1733.Caption = "PERSONAL LOANS AVERAGE"
        Me.AdxRibbonButton1733.Id = "adxRibbonButton_7080d6842ddd4859aee1949bf4754172"
        Me.AdxRibbonButton1733.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1733.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu170.Caption = "Mortgage Rates"
        Me.AdxRibbonMenu170.Controls.Add(Me.AdxRibbonButton1734)
        Me.AdxRibbonMenu170.Controls.Add(Me.AdxRibbonButton1735)
        Me.AdxRibbonMenu170.Controls.Add(Me.AdxRibbonButton1736)
        Me.AdxRibbonMenu170.Controls.Add(Me.AdxRibbonButton1737)
        Me.AdxRibbonMenu170.Id = "adxRibbonMenu_a7b7977266004df1a37c38b57d1e511e"
        Me.AdxRibbonMenu170.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu170.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1734.Caption = "30-YEAR FIXED"
        Me.AdxRibbonButton1734.Id = "adxRibbonButton_2cc2c335c4214a598066bb3bb8f74495"
        Me.AdxRibbonButton1734.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1734.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1735.Caption = "15-YEAR FIXED"
        Me.AdxRibbonButton1735.Id = "adxRibbonButton_8270a4691f694187b7f897b3687a16ac"
        Me.AdxRibbonButton1735.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1735.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1736.Caption = "5-YEAR ARM"
        Me.AdxRibbonButton1736.Id = "adxRibbonButton_67514c579e524630a5a7e4d54bc6cf9c"
        Me.AdxRibbonButton1736.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1736.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1737.Caption = "1-YEAR ARM"
        Me.AdxRibbonButton1737.Id = "adxRibbonButton_cba995e49980426f8ef4acfacb7b668e"
        Me.AdxRibbonButton1737.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1737.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu171.Caption = "LIBOR Fixings"
        Me.AdxRibbonMenu171.Controls.Add(Me.AdxRibbonButton1738)
        Me.AdxRibbonMenu171.Controls.Add(Me.AdxRibbonButton1739)
        Me.AdxRibbonMenu171.Controls.Add(Me.AdxRibbonButton1740)
        Me.AdxRibbonMenu171.Controls.Add(Me.AdxRibbonButton1741)
        Me.AdxRibbonMenu171.Controls.Add(Me.AdxRibbonButton1742)
        Me.AdxRibbonMenu171.Id = "adxRibbonMenu_d92c4c2ec91b4ef49ed3c7fa20723228"
        Me.AdxRibbonMenu171.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu171.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1738.Caption = "OVERNIGHT LIBOR FIXING"
        Me.AdxRibbonButton1738.Id = "adxRibbonButton_3ee970cc9b3e4d62859e6489379ebd59"
        Me.AdxRibbonButton1738.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1738.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1739.Caption = "1-MONTH LIBOR FIXING"
        Me.AdxRibbonButton1739.Id = "adxRibbonButton_dbf0302b51704fe281c586c1e4e42583"
        Me.AdxRibbonButton1739.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1739.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1740.Caption = "3-MONTH LIBOR FIXING"
        Me.AdxRibbonButton1740.Id = "adxRibbonButton_a8a1b92db098498c9a4cdadaa12e7709"
        Me.AdxRibbonButton1740.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1740.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1741.Caption = "6-MONTH LIBOR FIXING"
        Me.AdxRibbonButton1741.Id = "adxRibbonButton_e1ee355f5f4d4175b2d3a31898100ab0"
        Me.AdxRibbonButton1741.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1741.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1742.Caption = "12-MONTH LIBOR FIXING"
        Me.AdxRibbonButton1742.Id = "adxRibbonButton_74425a28b93444d7987979274268ce12"
        Me.AdxRibbonButton1742.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1742.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu172.Caption = "LIBOR Swaps"
        Me.AdxRibbonMenu172.Controls.Add(Me.AdxRibbonButton1743)
        Me.AdxRibbonMenu172.Controls.Add(Me.AdxRibbonButton1744)
        Me.AdxRibbonMenu172.Controls.Add(Me.AdxRibbonButton1745)
        Me.AdxRibbonMenu172.Controls.Add(Me.AdxRibbonButton1746)
        Me.AdxRibbonMenu172.Controls.Add(Me.AdxRibbonButton1747)
        Me.AdxRibbonMenu172.Controls.Add(Me.AdxRibbonButton1748)
        Me.AdxRibbonMenu172.Id = "adxRibbonMenu_d04a2adb8de44c59a979e98d1d47bbef"
        Me.AdxRibbonMenu172.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu172.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1743.Caption = "2-YEAR LIBOR SWAP"
        Me.AdxRibbonButton1743.Id = "adxRibbonButton_5ae96c4439164b6584fb7a2c4e254c5c"
        Me.AdxRibbonButton1743.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1743.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1744.Caption = "3-YEAR LIBOR SWAP"
        Me.AdxRibbonButton1744.Id = "adxRibbonButton_a363b634a5694f2db9fbfbfcb3a83f2f"
        Me.AdxRibbonButton1744.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1744.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1745.Caption = "5-YEAR LIBOR SWAP"
        Me.AdxRibbonButton1745.Id = "adxRibbonButton_56687e33cb5246a3af2d841af7456362"
        Me.AdxRibbonButton1745.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1745.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1746.Caption = "7-YEAR LIBOR SWAP"
        Me.AdxRibbonButton1746.Id = "adxRibbonButton_ad2e9dc0c5e243cdbf6504ca10e37a69"
        Me.AdxRibbonButton1746.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1746.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1747.Caption = "10-YEAR LIBOR SWAP"
        Me.AdxRibbonButton1747.Id = "adxRibbonButton_1bed55e1e74a4679925e71f2d4a9a489"
        Me.AdxRibbonButton1747.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1747.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1748.Caption = "30-YEAR LIBOR SWAP"
        Me.AdxRibbonButton1748.Id = "adxRibbonButton_96b2fb8f5c4c4585a3a6db890d6f791b"
        Me.AdxRibbonButton1748.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1748.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu173.Caption = "Eurodollar futures"
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1749)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1750)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1751)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1752)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1753)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1754)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1755)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1756)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1757)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1758)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1759)
        Me.AdxRibbonMenu173.Controls.Add(Me.AdxRibbonButton1760)
        Me.AdxRibbonMenu173.Id = "adxRibbonMenu_ce9668f2e1414fa2bc5c77090ae5e03f"
        Me.AdxRibbonMenu173.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu173.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1749.Caption = "EURODOLLAR CONTINUOUS CONTRACT #1"
        Me.AdxRibbonButton1749.Id = "adxRibbonButton_79e2f49118b54c6c88762fcac3061daa"
        Me.AdxRibbonButton1749.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1749.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1750.Caption = "EURODOLLAR CONTINUOUS CONTRACT #2"
        Me.AdxRibbonButton1750.Id = "adxRibbonButton_1fff181d427842f98b7ed9e1e8405b5e"
        Me.AdxRibbonButton1750.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1750.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1751.Caption = "EURODOLLAR CONTINUOUS CONTRACT #3"
        Me.AdxRibbonButton1751.Id = "adxRibbonButton_45a0d8f32f6445d58c4f4bd89beed1b5"
        Me.AdxRibbonButton1751.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1751.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1752.Caption = "EURODOLLAR CONTINUOUS CONTRACT #4"
        Me.AdxRibbonButton1752.Id = "adxRibbonButton_c055af0dbf1e416eac863110d002f652"
        Me.AdxRibbonButton1752.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1752.Ribbons = CType(524288,AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1753.Caption = "EURODOLLAR CONTINUOUS CONTRACT #5"
        Me.AdxRibbonButton1753.Id = "adxRibbonButton_40a71945cb824930b70025605c3addfa"
    End Sub
End Class
