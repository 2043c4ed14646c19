Imports AddinExpress.MSO
Imports System.Runtime.InteropServices
Imports PribeNor.Business_Classes
Imports Microsoft.Win32

Partial Public Class AddinModule
    Inherits ADXAddinModule

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton125)
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton126)
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton463)
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton464)
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton465)
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton466)
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton540)
            AdxRibbonMenu33.Controls.Add(AdxRibbonButton541)
            '
            'AdxRibbonMenu33
            '
            Me.AdxRibbonMenu33.Id = "adxRibbonMenu_f26c2d161ec2499984e8418d6a21070a"
            Me.AdxRibbonMenu33.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu33.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton124
            '
            Me.AdxRibbonButton124.Caption = "Cash & Due from Banks"
            Me.AdxRibbonButton124.Id = "adxRibbonButton_872bcac0477a4167ac50c91a6a65d251"
            Me.AdxRibbonButton124.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton124.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton125
            '
            Me.AdxRibbonButton125.Caption = "Investments"
            Me.AdxRibbonButton125.Id = "adxRibbonButton_427e251907104810a9c3949973c3b2e9"
            Me.AdxRibbonButton125.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton125.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton126
            '
            Me.AdxRibbonButton126.Caption = "Net Loans"
            Me.AdxRibbonButton126.Id = "adxRibbonButton_e080e2e6dacb4a4e855bd99dc86c6f24"
            Me.AdxRibbonButton126.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton126.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton463
            '
            Me.AdxRibbonButton463.Caption = "Customer Liability on Acceptances"
            Me.AdxRibbonButton463.Id = "adxRibbonButton_b1831a3880364912a6cb1c2429cbb3ac"
            Me.AdxRibbonButton463.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton463.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton464
            '
            Me.AdxRibbonButton464.Caption = "Net Property, Plant & Equipment"
            Me.AdxRibbonButton464.Id = "adxRibbonButton_99bc669386a84631bf536dbb4e749caa"
            Me.AdxRibbonButton464.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton464.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton465
            '
            Me.AdxRibbonButton465.Caption = "Interest Receivables"
            Me.AdxRibbonButton465.Id = "adxRibbonButton_f4d452f77997450390b9d3d4327291aa"
            Me.AdxRibbonButton465.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton465.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton466
            '
            Me.AdxRibbonButton466.Caption = "Deferred Tax Assets"
            Me.AdxRibbonButton466.Id = "adxRibbonButton_f4c0a6a467ba4e6c89b3bbe3df57b501"
            Me.AdxRibbonButton466.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton466.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton540
            '
            Me.AdxRibbonButton540.Caption = "Other Intangible Assets"
            Me.AdxRibbonButton540.Id = "adxRibbonButton_fbd23c40e5ec4e23b74c624bdc963e7c"
            Me.AdxRibbonButton540.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton540.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton541
            '
            Me.AdxRibbonButton541.Caption = "Total Assets"
            Me.AdxRibbonButton541.Id = "adxRibbonButton_b48fcd00bdba4f5c903c15c79cfdb39c"
            Me.AdxRibbonButton541.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton541.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu47
            '
            Me.AdxRibbonMenu47.Caption = "Liabilities and Shareholders Equity"
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton542)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton543)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton544)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton545)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton546)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton547)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton548)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton549)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton550)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton551)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton552)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton553)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton554)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton555)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton556)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton557)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton558)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton559)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton560)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton561)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton562)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton563)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton564)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton565)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton566)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton567)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton568)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton569)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton570)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton571)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton572)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton573)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton574)
            Me.AdxRibbonMenu47.Controls.Add(Me.AdxRibbonButton575)
            Me.AdxRibbonMenu47.Id = "adxRibbonMenu_06f3e390aebf41dfb92c61ad5d14fb8e"
            Me.AdxRibbonMenu47.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu47.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton542
            '
            Me.AdxRibbonButton542.Caption = "Total Deposits"
            Me.AdxRibbonButton542.Id = "adxRibbonButton_31ded7dae99843ce8012b3c1367318e6"
            Me.AdxRibbonButton542.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton542.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton543
            '
            Me.AdxRibbonButton543.Caption = "Total Debt"
            Me.AdxRibbonButton543.Id = "adxRibbonButton_7284624957f64b6998456b7ecc837296"
            Me.AdxRibbonButton543.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton543.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton544
            '
            Me.AdxRibbonButton544.Caption = "Provision for Risks Charges"
            Me.AdxRibbonButton544.Id = "adxRibbonButton_9087e02de80c4223b35cf6972f31ee08"
            Me.AdxRibbonButton544.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton544.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton545
            '
            Me.AdxRibbonButton545.Caption = "Deferred Tax Liabilities"
            Me.AdxRibbonButton545.Id = "adxRibbonButton_6ecce84553364b02b517cd10c29be4dc"
            Me.AdxRibbonButton545.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton545.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton546
            '
            Me.AdxRibbonButton546.Caption = "Other Liabilities"
            Me.AdxRibbonButton546.Id = "adxRibbonButton_66ceb69a34fd4820ad426ae9c68ba9f7"
            Me.AdxRibbonButton546.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton546.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton547
            '
            Me.AdxRibbonButton547.Caption = "Total Liabilities"
            Me.AdxRibbonButton547.Id = "adxRibbonButton_d10ae89d71004fd984f3da52350d97b7"
            Me.AdxRibbonButton547.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton547.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton548
            '
            Me.AdxRibbonButton548.Caption = "Preferred Stock - Carrying Value"
            Me.AdxRibbonButton548.Id = "adxRibbonButton_055b23cb17554e81b95042b5da921868"
            Me.AdxRibbonButton548.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton548.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton549
            '
            Me.AdxRibbonButton549.Caption = "Common Equity"
            Me.AdxRibbonButton549.Id = "adxRibbonButton_6fefb4c45be244b995e4fcc194c2c908"
            Me.AdxRibbonButton549.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton549.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton550
            '
            Me.AdxRibbonButton550.Caption = "Total Shareholders Equity"
            Me.AdxRibbonButton550.Id = "adxRibbonButton_a51adf6633eb4a1abb1b05247aed7951"
            Me.AdxRibbonButton550.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton550.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton551
            '
            Me.AdxRibbonButton551.Caption = "Accumulated Minority Interest"
            Me.AdxRibbonButton551.Id = "adxRibbonButton_9fb686a0bef24c26a1c339fdbf4d2164"
            Me.AdxRibbonButton551.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton551.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton552
            '
            Me.AdxRibbonButton552.Caption = "Total Equity"
            Me.AdxRibbonButton552.Id = "adxRibbonButton_7e77b8f96d8b436bbb4ff58ec8a169c3"
            Me.AdxRibbonButton552.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton552.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton553
            '
            Me.AdxRibbonButton553.Caption = "Total Liabilities & Stockholders Equity"
            Me.AdxRibbonButton553.Id = "adxRibbonButton_b48283bc63154827ae9be45e4bf54adb"
            Me.AdxRibbonButton553.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton553.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton554
            '
            Me.AdxRibbonButton554.Caption = "Cash & Short Term Investments"
            Me.AdxRibbonButton554.Id = "adxRibbonButton_2cac2fb349c045b2bf5f02e8fb7257db"
            Me.AdxRibbonButton554.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton554.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton555
            '
            Me.AdxRibbonButton555.Caption = "Short Term Receivables"
            Me.AdxRibbonButton555.Id = "adxRibbonButton_8b40b435535c48b3add993edf9719d6f"
            Me.AdxRibbonButton555.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton555.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton556
            '
            Me.AdxRibbonButton556.Caption = "Inventories"
            Me.AdxRibbonButton556.Id = "adxRibbonButton_fec8bca9d7024f9da61a541f1850ee4f"
            Me.AdxRibbonButton556.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton556.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton557
            '
            Me.AdxRibbonButton557.Caption = "Other Current Assets"
            Me.AdxRibbonButton557.Id = "adxRibbonButton_1d15411230ff416ea0afff848f5cae84"
            Me.AdxRibbonButton557.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton557.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton558
            '
            Me.AdxRibbonButton558.Caption = "Total Current Assets"
            Me.AdxRibbonButton558.Id = "adxRibbonButton_e2af7eb4345741258530e86f7c435c28"
            Me.AdxRibbonButton558.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton558.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton559
            '
            Me.AdxRibbonButton559.Caption = "Total Investments and Advances"
            Me.AdxRibbonButton559.Id = "adxRibbonButton_9c26f58c69e74ee6ac4b189ecd460e92"
            Me.AdxRibbonButton559.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton559.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton560
            '
            Me.AdxRibbonButton560.Caption = "Long-Term Note Receivable"
            Me.AdxRibbonButton560.Id = "adxRibbonButton_3e503311f2c34cf9bfcc55516fe22041"
            Me.AdxRibbonButton560.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton560.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton561
            '
            Me.AdxRibbonButton561.Caption = "Intangible Assets"
            Me.AdxRibbonButton561.Id = "adxRibbonButton_3c25bad2d41b4c4994e482148246e6b1"
            Me.AdxRibbonButton561.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton561.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton562
            '
            Me.AdxRibbonButton562.Caption = "Other Assets"
            Me.AdxRibbonButton562.Id = "adxRibbonButton_5a7506e064194cccb476a84d944cfc15"
            Me.AdxRibbonButton562.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton562.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton563
            '
            Me.AdxRibbonButton563.Caption = "Short Term Debt (including Current Portion of Long Term Debt)"
            Me.AdxRibbonButton563.Id = "adxRibbonButton_9d44cfc471c041e5a8bb507821f39ff5"
            Me.AdxRibbonButton563.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton563.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton564
            '
            Me.AdxRibbonButton564.Caption = "Accounts Payable"
            Me.AdxRibbonButton564.Id = "adxRibbonButton_df12eb231abb4940b5865f2da163cd11"
            Me.AdxRibbonButton564.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton564.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton565
            '
            Me.AdxRibbonButton565.Caption = "Income Tax Payable"
            Me.AdxRibbonButton565.Id = "adxRibbonButton_39fdd7a2a0f14c318d070636dc45f748"
            Me.AdxRibbonButton565.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton565.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton566
            '
            Me.AdxRibbonButton566.Caption = "Other Current Liabilities"
            Me.AdxRibbonButton566.Id = "adxRibbonButton_170b749b088f491e8ff6fb94fbae8e78"
            Me.AdxRibbonButton566.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton566.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton567
            '
            Me.AdxRibbonButton567.Caption = "Total Current Liabilities"
            Me.AdxRibbonButton567.Id = "adxRibbonButton_a8992918dcd149dfb45ccc25285ff989"
            Me.AdxRibbonButton567.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton567.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton568
            '
            Me.AdxRibbonButton568.Caption = "Long Term Debt"
            Me.AdxRibbonButton568.Id = "adxRibbonButton_2c64cfb1e9d94d2882750ca4ef5812ff"
            Me.AdxRibbonButton568.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton568.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton569
            '
            Me.AdxRibbonButton569.Caption = "Non-Equity Reserves"
            Me.AdxRibbonButton569.Id = "adxRibbonButton_c3db44363b8a47b79f51c711f6b089c1"
            Me.AdxRibbonButton569.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton569.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton570
            '
            Me.AdxRibbonButton570.Caption = "Total Cash"
            Me.AdxRibbonButton570.Id = "adxRibbonButton_9062ea955709416ea417cb9758627fd6"
            Me.AdxRibbonButton570.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton570.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton571
            '
            Me.AdxRibbonButton571.Caption = "Premium Balance Receivables - Insurance"
            Me.AdxRibbonButton571.Id = "adxRibbonButton_9657269f63b242b1b4bffe26c326cf1a"
            Me.AdxRibbonButton571.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton571.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton572
            '
            Me.AdxRibbonButton572.Caption = "Insurance Policy Liabilities - Insurance"
            Me.AdxRibbonButton572.Id = "adxRibbonButton_46a75fc9db3b416db14ef587f7c04345"
            Me.AdxRibbonButton572.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton572.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton573
            '
            Me.AdxRibbonButton573.Caption = "Investment Securities"
            Me.AdxRibbonButton573.Id = "adxRibbonButton_dcc141d8338842479a4bce68e2623d7e"
            Me.AdxRibbonButton573.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton573.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton574
            '
            Me.AdxRibbonButton574.Caption = "Securities In Custody"
            Me.AdxRibbonButton574.Id = "adxRibbonButton_edc493cf72b14c299a7c57d8f151a7fe"
            Me.AdxRibbonButton574.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton574.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton575
            '
            Me.AdxRibbonButton575.Caption = "Total Customer Deposits"
            Me.AdxRibbonButton575.Id = "adxRibbonButton_76296da264314ff8a73de1b785109dcb"
            Me.AdxRibbonButton575.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton575.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu95
            '
            Me.AdxRibbonMenu95.Caption = "Income Statement"
            Me.AdxRibbonMenu95.Controls.Add(Me.AdxRibbonButton1081)
            Me.AdxRibbonMenu95.Controls.Add(Me.AdxRibbonMenu31)
            Me.AdxRibbonMenu95.Id = "adxRibbonMenu_152b399f7a12494a8247d72f2feee184"
            Me.AdxRibbonMenu95.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu95.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton1081
            '
            Me.AdxRibbonButton1081.Caption = "Latest Income Statement"
            Me.AdxRibbonButton1081.Id = "adxRibbonButton_4aaf8878eefd4eebac109fb9ca65ac05"
            Me.AdxRibbonButton1081.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton1081.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu31
            '
            Me.AdxRibbonMenu31.Caption = "Current Income Statement"
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton576)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton577)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton578)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton579)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton580)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton581)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton582)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton583)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton584)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton585)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton586)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton587)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton588)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton589)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton590)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton591)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton592)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton593)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton594)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton595)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton596)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton597)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton598)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton599)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton600)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton601)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton602)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton603)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton604)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton605)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton606)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton607)
            Me.AdxRibbonMenu31.Controls.Add(Me.AdxRibbonButton608)
            Me.AdxRibbonMenu31.Id = "adxRibbonMenu_2552112b4bbc43a88ed9c6acd7cad7b9"
            Me.AdxRibbonMenu31.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu31.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton576
            '
            Me.AdxRibbonButton576.Caption = "Interest Income"
            Me.AdxRibbonButton576.Id = "adxRibbonButton_c45efa15c66e400bba6021013d0986bb"
            Me.AdxRibbonButton576.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton576.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton577
            '
            Me.AdxRibbonButton577.Caption = "Total Interest Expense - Banks"
            Me.AdxRibbonButton577.Id = "adxRibbonButton_4b072751fa0d43eda8821136bccd8be3"
            Me.AdxRibbonButton577.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton577.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton578
            '
            Me.AdxRibbonButton578.Caption = "Loan Loss Provision"
            Me.AdxRibbonButton578.Id = "adxRibbonButton_e7f5f53fe49a47cba22474576e866b57"
            Me.AdxRibbonButton578.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton578.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton579
            '
            Me.AdxRibbonButton579.Caption = "Net Interest Income after Loan Loss Provision"
            Me.AdxRibbonButton579.Id = "adxRibbonButton_e45516e2a6c74b71a33bc9ea3aedf361"
            Me.AdxRibbonButton579.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton579.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton580
            '
            Me.AdxRibbonButton580.Caption = "Non-Interest Income - Banks"
            Me.AdxRibbonButton580.Id = "adxRibbonButton_4b898f24ad49470f956a3d9a957d8690"
            Me.AdxRibbonButton580.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton580.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton581
            '
            Me.AdxRibbonButton581.Caption = "Non-Interest Expense"
            Me.AdxRibbonButton581.Id = "adxRibbonButton_c9536467d67b4d14a6faa87348437f50"
            Me.AdxRibbonButton581.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton581.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton582
            '
            Me.AdxRibbonButton582.Caption = "Operating Income"
            Me.AdxRibbonButton582.Id = "adxRibbonButton_6cd000bb74304a1ba1d7fde0aeaf2922"
            Me.AdxRibbonButton582.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton582.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton583
            '
            Me.AdxRibbonButton583.Caption = "Non-Operating Income (Expense)"
            Me.AdxRibbonButton583.Id = "adxRibbonButton_e02489a2153a4c5da3c3244107d9996d"
            Me.AdxRibbonButton583.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton583.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton584
            '
            Me.AdxRibbonButton584.Caption = "Unusual Expense"
            Me.AdxRibbonButton584.Id = "adxRibbonButton_71b0cea23ba9450c88bb77ad0bcb9540"
            Me.AdxRibbonButton584.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton584.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton585
            '
            Me.AdxRibbonButton585.Caption = "Pretax Income"
            Me.AdxRibbonButton585.Id = "adxRibbonButton_b888224a4ccd44c5834cd1b192edcff8"
            Me.AdxRibbonButton585.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton585.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton586
            '
            Me.AdxRibbonButton586.Caption = "Income Taxes"
            Me.AdxRibbonButton586.Id = "adxRibbonButton_1896e88aedd14f4197bea1e647105b91"
            Me.AdxRibbonButton586.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton586.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton587
            '
            Me.AdxRibbonButton587.Caption = "Equity in Earnings of Affiliates Income"
            Me.AdxRibbonButton587.Id = "adxRibbonButton_2a91d373e6fa4a0c8c652f6be2a78b61"
            Me.AdxRibbonButton587.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton587.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton588
            '
            Me.AdxRibbonButton588.Caption = "Other After Tax Adjustments"
            Me.AdxRibbonButton588.Id = "adxRibbonButton_98cb327156484175b8bbb35957afd337"
            Me.AdxRibbonButton588.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton588.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton589
            '
            Me.AdxRibbonButton589.Caption = "Consolidated Net Income"
            Me.AdxRibbonButton589.Id = "adxRibbonButton_7058ba43dc314ab8a7875986424e9e19"
            Me.AdxRibbonButton589.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton589.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton590
            '
            Me.AdxRibbonButton590.Caption = "Minority Interest Expense"
            Me.AdxRibbonButton590.Id = "adxRibbonButton_e7f921f7a69d4ba2b0670ba805febce5"
            Me.AdxRibbonButton590.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton590.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton591
            '
            Me.AdxRibbonButton591.Caption = "Preferred Dividends"
            Me.AdxRibbonButton591.Id = "adxRibbonButton_b5c420b9440342428b9d66b6cf5cf558"
            Me.AdxRibbonButton591.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton591.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton592
            '
            Me.AdxRibbonButton592.Caption = "Net Income Available to Common"
            Me.AdxRibbonButton592.Id = "adxRibbonButton_895b54ca34bf4043ad2e916e5994dddc"
            Me.AdxRibbonButton592.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton592.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton593
            '
            Me.AdxRibbonButton593.Caption = "EPS (Recurring)"
            Me.AdxRibbonButton593.Id = "adxRibbonButton_f884a8482caf430c8a0746ccb2df1a4a"
            Me.AdxRibbonButton593.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton593.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton594
            '
            Me.AdxRibbonButton594.Caption = "EPS (Diluted)"
            Me.AdxRibbonButton594.Id = "adxRibbonButton_a32e9bec97e64810bb38787f6af93296"
            Me.AdxRibbonButton594.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton594.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton595
            '
            Me.AdxRibbonButton595.Caption = "Total Sales (or Revenue)"
            Me.AdxRibbonButton595.Id = "adxRibbonButton_e372487e85e1489097169e5af0c885cb"
            Me.AdxRibbonButton595.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton595.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton596
            '
            Me.AdxRibbonButton596.Caption = "Cost of Goods Sold (COGS) including Depreciation and Amortization"
            Me.AdxRibbonButton596.Id = "adxRibbonButton_9af2a43d43e0413a958abee380d49b34"
            Me.AdxRibbonButton596.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton596.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton597
            '
            Me.AdxRibbonButton597.Caption = "Gross Income"
            Me.AdxRibbonButton597.Id = "adxRibbonButton_89cf8d6b436d4759adeda4663195b60d"
            Me.AdxRibbonButton597.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton597.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton598
            '
            Me.AdxRibbonButton598.Caption = "SG& A Excluding Other"
            Me.AdxRibbonButton598.Id = "adxRibbonButton_5d85f669a4fc491a9e451b1ca44c4c2b"
            Me.AdxRibbonButton598.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton598.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton599
            '
            Me.AdxRibbonButton599.Caption = "Other Operating Expense"
            Me.AdxRibbonButton599.Id = "adxRibbonButton_da1f0b00fb34466bbb4a5cd1c182a339"
            Me.AdxRibbonButton599.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton599.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton600
            '
            Me.AdxRibbonButton600.Caption = "EBIT (Operating Income)"
            Me.AdxRibbonButton600.Id = "adxRibbonButton_58078fc72c4141ebb4f69947919825ad"
            Me.AdxRibbonButton600.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton600.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton601
            '
            Me.AdxRibbonButton601.Caption = "Interest Expense"
            Me.AdxRibbonButton601.Id = "adxRibbonButton_056775e3bbeb48cc99e489e0eaaf7837"
            Me.AdxRibbonButton601.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton601.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton602
            '
            Me.AdxRibbonButton602.Caption = "EBITDA"
            Me.AdxRibbonButton602.Id = "adxRibbonButton_ebd67744b64e40169eca2ded112a416d"
            Me.AdxRibbonButton602.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton602.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton603
            '
            Me.AdxRibbonButton603.Caption = "Losses, Claims & Reserves"
            Me.AdxRibbonButton603.Id = "adxRibbonButton_1890322d841d41ddbf4ec8e8dcd043a3"
            Me.AdxRibbonButton603.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton603.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton604
            '
            Me.AdxRibbonButton604.Caption = "Selling General and Administrative Expenses SG& A And Other"
            Me.AdxRibbonButton604.Id = "adxRibbonButton_18e4b27fa8a240bfa729852688e2bbcc"
            Me.AdxRibbonButton604.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton604.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton605
            '
            Me.AdxRibbonButton605.Caption = "Operating Income before Interest Expense"
            Me.AdxRibbonButton605.Id = "adxRibbonButton_83a313ac402a491f89a8d28cfacc3154"
            Me.AdxRibbonButton605.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton605.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton606
            '
            Me.AdxRibbonButton606.Caption = "Operating Income after Interest Expense"
            Me.AdxRibbonButton606.Id = "adxRibbonButton_c08b5ea72d8a460d9d75f95ae087c97e"
            Me.AdxRibbonButton606.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton606.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton607
            '
            Me.AdxRibbonButton607.Caption = "Reserves Increase (Decrease)"
            Me.AdxRibbonButton607.Id = "adxRibbonButton_a5809793cf394cefbdee3b53a0a7fef1"
            Me.AdxRibbonButton607.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton607.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton608
            '
            Me.AdxRibbonButton608.Caption = "Total Expenses"
            Me.AdxRibbonButton608.Id = "adxRibbonButton_eefdf4ce6b764e2f8f6d9ee0b17301d8"
            Me.AdxRibbonButton608.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton608.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu32
            '
            Me.AdxRibbonMenu32.Caption = "Cash Flow Statement"
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonButton1082)
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonMenu72)
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonMenu85)
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonMenu91)
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonButton633)
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonButton634)
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonButton635)
            Me.AdxRibbonMenu32.Controls.Add(Me.AdxRibbonButton636)
            Me.AdxRibbonMenu32.Id = "adxRibbonMenu_3cb44afa3b4c4c0096245f1c12cf31a9"
            Me.AdxRibbonMenu32.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu32.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton1082
            '
            Me.AdxRibbonButton1082.Caption = "Latest Cash Flow Statement"
            Me.AdxRibbonButton1082.Id = "adxRibbonButton_2de25c5595324e2792011af93dde60f3"
            Me.AdxRibbonButton1082.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton1082.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu72
            '
            Me.AdxRibbonMenu72.Caption = "Operating Activities"
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton609)
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton610)
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton611)
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton612)
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton613)
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton614)
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton615)
            Me.AdxRibbonMenu72.Controls.Add(Me.AdxRibbonButton616)
            Me.AdxRibbonMenu72.Id = "adxRibbonMenu_ab190a1347544eb1ab78209d0936d215"
            Me.AdxRibbonMenu72.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu72.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton609
            '
            Me.AdxRibbonButton609.Caption = "Net Income (Starting Line)"
            Me.AdxRibbonButton609.Id = "adxRibbonButton_4436d36d1d2a432891240a8543bb2e84"
            Me.AdxRibbonButton609.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton609.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton610
            '
            Me.AdxRibbonButton610.Caption = "Depreciation"
            Me.AdxRibbonButton610.Id = "adxRibbonButton_bdd5eac7cc424652bba53cafb03ad406"
            Me.AdxRibbonButton610.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton610.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton611
            '
            Me.AdxRibbonButton611.Caption = "Deferred Taxes & Investment Tax Credit"
            Me.AdxRibbonButton611.Id = "adxRibbonButton_f00d1bbd392a4ec988790dccea50bade"
            Me.AdxRibbonButton611.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton611.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton612
            '
            Me.AdxRibbonButton612.Caption = "Other Funds (Non Cash)"
            Me.AdxRibbonButton612.Id = "adxRibbonButton_29c38ea429464e8198d1c24a3a1327aa"
            Me.AdxRibbonButton612.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton612.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton613
            '
            Me.AdxRibbonButton613.Caption = "Funds from Operations"
            Me.AdxRibbonButton613.Id = "adxRibbonButton_cd5ecae165f9402fa3a3ec29daded3f9"
            Me.AdxRibbonButton613.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton613.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton614
            '
            Me.AdxRibbonButton614.Caption = "Extraordinary Item"
            Me.AdxRibbonButton614.Id = "adxRibbonButton_4dbbd79dfb1e4be9af9ea880727fba13"
            Me.AdxRibbonButton614.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton614.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton615
            '
            Me.AdxRibbonButton615.Caption = "Changes in Working Capital"
            Me.AdxRibbonButton615.Id = "adxRibbonButton_f60bad45c74e485eabcc2e55be07c8f6"
            Me.AdxRibbonButton615.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton615.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton616
            '
            Me.AdxRibbonButton616.Caption = "Net Operating Cash Flow"
            Me.AdxRibbonButton616.Id = "adxRibbonButton_3dae0a2308c04e009fe0212d7d6bbb37"
            Me.AdxRibbonButton616.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton616.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu85
            '
            Me.AdxRibbonMenu85.Caption = "Investment Activities"
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton617)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton618)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton619)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton620)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton621)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton622)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton623)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton624)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton625)
            Me.AdxRibbonMenu85.Controls.Add(Me.AdxRibbonButton626)
            Me.AdxRibbonMenu85.Id = "adxRibbonMenu_9777ab68d50843f88cf35cf27a96f6a6"
            Me.AdxRibbonMenu85.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu85.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton617
            '
            Me.AdxRibbonButton617.Caption = "Capital Expenditures"
            Me.AdxRibbonButton617.Id = "adxRibbonButton_02e8062c3f7446c38ea079ce8d4e1c5b"
            Me.AdxRibbonButton617.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton617.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton618
            '
            Me.AdxRibbonButton618.Caption = "Net Assets from Acquistions"
            Me.AdxRibbonButton618.Id = "adxRibbonButton_fe0e8a3e44d64c8688140b821e368009"
            Me.AdxRibbonButton618.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton618.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton619
            '
            Me.AdxRibbonButton619.Caption = "Sale of Fixed Assets and Businesses"
            Me.AdxRibbonButton619.Id = "adxRibbonButton_e001b3fde5674cf8ae303faf8960c464"
            Me.AdxRibbonButton619.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton619.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton620
            '
            Me.AdxRibbonButton620.Caption = "Purchase or Sale of Investments"
            Me.AdxRibbonButton620.Id = "adxRibbonButton_f336e9b325f94eb09c89f4788e941e3e"
            Me.AdxRibbonButton620.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton620.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton621
            '
            Me.AdxRibbonButton621.Caption = "Decrease in Loans"
            Me.AdxRibbonButton621.Id = "adxRibbonButton_5bbf2d17d3134785b9053cbfa0ee25f6"
            Me.AdxRibbonButton621.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton621.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton622
            '
            Me.AdxRibbonButton622.Caption = "Increase in Loans"
            Me.AdxRibbonButton622.Id = "adxRibbonButton_13c1947ff3274aefb74c377d65ddd484"
            Me.AdxRibbonButton622.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton622.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton623
            '
            Me.AdxRibbonButton623.Caption = "Federal Home Loan Advances Increase (Decrease)"
            Me.AdxRibbonButton623.Id = "adxRibbonButton_a0f4c71449df4a3483093d689bddec05"
            Me.AdxRibbonButton623.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton623.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton624
            '
            Me.AdxRibbonButton624.Caption = "Other Uses"
            Me.AdxRibbonButton624.Id = "adxRibbonButton_5ad70e2f4f8145b893c942a503d89fe9"
            Me.AdxRibbonButton624.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton624.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton625
            '
            Me.AdxRibbonButton625.Caption = "Other Sources"
            Me.AdxRibbonButton625.Id = "adxRibbonButton_aeb964275f7c48c393837cb6c1e3e180"
            Me.AdxRibbonButton625.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton625.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton626
            '
            Me.AdxRibbonButton626.Caption = "Net Investing Cash Flow"
            Me.AdxRibbonButton626.Id = "adxRibbonButton_a2529ebe53dc47fd87da6ce8c722a32c"
            Me.AdxRibbonButton626.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton626.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu91
            '
            Me.AdxRibbonMenu91.Caption = "Financing Activities"
            Me.AdxRibbonMenu91.Controls.Add(Me.AdxRibbonButton627)
            Me.AdxRibbonMenu91.Controls.Add(Me.AdxRibbonButton628)
            Me.AdxRibbonMenu91.Controls.Add(Me.AdxRibbonButton629)
            Me.AdxRibbonMenu91.Controls.Add(Me.AdxRibbonButton630)
            Me.AdxRibbonMenu91.Controls.Add(Me.AdxRibbonButton631)
            Me.AdxRibbonMenu91.Controls.Add(Me.AdxRibbonButton632)
            Me.AdxRibbonMenu91.Id = "adxRibbonMenu_41665212b2754e82ad6212a13d62b667"
            Me.AdxRibbonMenu91.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu91.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton627
            '
            Me.AdxRibbonButton627.Caption = "Cash Dividends Paid"
            Me.AdxRibbonButton627.Id = "adxRibbonButton_10554196623047d78f758d22f7c0e314"
            Me.AdxRibbonButton627.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton627.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton628
            '
            Me.AdxRibbonButton628.Caption = "IncreaseInDeposits"
            Me.AdxRibbonButton628.Id = "adxRibbonButton_1c091f2e59b24e77853db85303f0a99f"
            Me.AdxRibbonButton628.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton628.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton629
            '
            Me.AdxRibbonButton629.Caption = "DecreaseInDeposits"
            Me.AdxRibbonButton629.Id = "adxRibbonButton_5b35f88227134a7092fecb4dc84593eb"
            Me.AdxRibbonButton629.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton629.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton630
            '
            Me.AdxRibbonButton630.Caption = "Change in Capital Stock"
            Me.AdxRibbonButton630.Id = "adxRibbonButton_77e4c7922ae44b43b9784ecd73e9de42"
            Me.AdxRibbonButton630.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton630.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton631
            '
            Me.AdxRibbonButton631.Caption = "Issuance or Reduction of Debt, Net"
            Me.AdxRibbonButton631.Id = "adxRibbonButton_fb31b4d02bb1424088cf08e14c29af35"
            Me.AdxRibbonButton631.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton631.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton632
            '
            Me.AdxRibbonButton632.Caption = "Net Financing Cash Flow"
            Me.AdxRibbonButton632.Id = "adxRibbonButton_f50f748ecbd74e649dffdb37db43e38b"
            Me.AdxRibbonButton632.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton632.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton633
            '
            Me.AdxRibbonButton633.Caption = "Exchange Rate Effect"
            Me.AdxRibbonButton633.Id = "adxRibbonButton_15caf586b68642e2a4e0686f71646889"
            Me.AdxRibbonButton633.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton633.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton634
            '
            Me.AdxRibbonButton634.Caption = "Miscellaneous Funds"
            Me.AdxRibbonButton634.Id = "adxRibbonButton_e1d1095ae78641e3b82a9c6a0722c335"
            Me.AdxRibbonButton634.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton634.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton635
            '
            Me.AdxRibbonButton635.Caption = "Net Change in Cash"
            Me.AdxRibbonButton635.Id = "adxRibbonButton_de059497e3d9487eb64d8358b39be8b5"
            Me.AdxRibbonButton635.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton635.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton636
            '
            Me.AdxRibbonButton636.Caption = "Free Cash Flow"
            Me.AdxRibbonButton636.Id = "adxRibbonButton_1bd0eb3444864e20960712879e91ae38"
            Me.AdxRibbonButton636.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton636.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonMenu102
            '
            Me.AdxRibbonMenu102.Caption = "Ratios"
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton637)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton638)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton639)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton640)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton641)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton642)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton643)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton644)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton645)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton646)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton647)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton648)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton649)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton650)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton651)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton652)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton653)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton654)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton655)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton656)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton657)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton658)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton659)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton660)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton661)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton662)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton663)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton664)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton665)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton666)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton667)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton668)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton669)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton670)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton671)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton672)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton673)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton674)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton675)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton676)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton677)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton678)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton679)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton680)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton681)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton682)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton683)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton684)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton839)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton840)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton841)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton842)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton843)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton844)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton845)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton846)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton847)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton848)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton849)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton850)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton851)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton852)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton853)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton854)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton855)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton856)
            Me.AdxRibbonMenu102.Controls.Add(Me.AdxRibbonButton857)
            Me.AdxRibbonMenu102.Id = "adxRibbonMenu_426e6e176db945bf8db338872b6ce825"
            Me.AdxRibbonMenu102.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonMenu102.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton637
            '
            Me.AdxRibbonButton637.Caption = "1 Year Annual Revenue Growth Rate"
            Me.AdxRibbonButton637.Id = "adxRibbonButton_a9e78bcafe7c42c3b7a9598d775ad1ba"
            Me.AdxRibbonButton637.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton637.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton638
            '
            Me.AdxRibbonButton638.Caption = "3 Year Annual Revenue Growth Rate"
            Me.AdxRibbonButton638.Id = "adxRibbonButton_c06dfc3a0f3b472cb20147ab7f7c6f44"
            Me.AdxRibbonButton638.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton638.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton639
            '
            Me.AdxRibbonButton639.Caption = "5 Year Annual Revenue Growth Rate"
            Me.AdxRibbonButton639.Id = "adxRibbonButton_d464b9f312694945b273c30c55a20293"
            Me.AdxRibbonButton639.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton639.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton640
            '
            Me.AdxRibbonButton640.Caption = "5 Year Average Net Profit Margin"
            Me.AdxRibbonButton640.Id = "adxRibbonButton_96d87de42554448c8042217946ee4446"
            Me.AdxRibbonButton640.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton640.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton641
            '
            Me.AdxRibbonButton641.Caption = "5 Year Average PERatio"
            Me.AdxRibbonButton641.Id = "adxRibbonButton_6d7ec124a6ff44ef99902bfc395920eb"
            Me.AdxRibbonButton641.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton641.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton642
            '
            Me.AdxRibbonButton642.Caption = "5 Year Average Return On Assets"
            Me.AdxRibbonButton642.Id = "adxRibbonButton_50ff44ae59c4449284db6fdf32e7288e"
            Me.AdxRibbonButton642.ImageTransparentColor = System.Drawing.Color.Transparent
            Me.AdxRibbonButton642.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
            '
            'AdxRibbonButton643
            '
            Me.AdxRibbonButton643.Caption = "5 Year Average Return On Invested Capital"
            Me.AdxRibbonButton643.Id = "adxRibbonButton_fe2ffe04eb984f7e9646721ba06b6ef1"
            Me.AdxRibbonButton643.ImageTransparentColor = System.Drawing.Color.Transparent
        End Sub

#End Region


End Class
