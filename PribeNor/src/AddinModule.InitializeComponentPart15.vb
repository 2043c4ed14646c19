Option Strict Off
Option Explicit On

Imports AddinExpress.MSO
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region "Add-in Express automatic code"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.AdxRibbonButton1753.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1753.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1754
        '
        Me.AdxRibbonButton1754.Caption = "EURODOLLAR CONTINUOUS CONTRACT #6"
        Me.AdxRibbonButton1754.Id = "adxRibbonButton_58e995e5454f4a53804b550a7b80e2ae"
        Me.AdxRibbonButton1754.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1754.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1755
        '
        Me.AdxRibbonButton1755.Caption = "EURODOLLAR CONTINUOUS CONTRACT #7"
        Me.AdxRibbonButton1755.Id = "adxRibbonButton_7ddd9589b3bb459f8ac1c614912067ac"
        Me.AdxRibbonButton1755.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1755.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1756
        '
        Me.AdxRibbonButton1756.Caption = "EURODOLLAR CONTINUOUS CONTRACT #8"
        Me.AdxRibbonButton1756.Id = "adxRibbonButton_8ce17a9854014c3196bc07c6b2902cf3"
        Me.AdxRibbonButton1756.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1756.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1757
        '
        Me.AdxRibbonButton1757.Caption = "EURODOLLAR CONTINUOUS CONTRACT #9"
        Me.AdxRibbonButton1757.Id = "adxRibbonButton_cd76589a27b64e168f1f3db7ef4252be"
        Me.AdxRibbonButton1757.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1757.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1758
        '
        Me.AdxRibbonButton1758.Caption = "EURODOLLAR CONTINUOUS CONTRACT #10"
        Me.AdxRibbonButton1758.Id = "adxRibbonButton_57787f67da33463abc18819ec00196e8"
        Me.AdxRibbonButton1758.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1758.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1759
        '
        Me.AdxRibbonButton1759.Caption = "EURODOLLAR CONTINUOUS CONTRACT #11"
        Me.AdxRibbonButton1759.Id = "adxRibbonButton_404efaad4c2544a9998b252de5fa1570"
        Me.AdxRibbonButton1759.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1759.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1760
        '
        Me.AdxRibbonButton1760.Caption = "EURODOLLAR CONTINUOUS CONTRACT #12"
        Me.AdxRibbonButton1760.Id = "adxRibbonButton_27fc8fe2fd5840ddbf8025251b88a845"
        Me.AdxRibbonButton1760.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1760.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu60
        '
        Me.AdxRibbonMenu60.Caption = "ADP Research"
        Me.AdxRibbonMenu60.Controls.Add(Me.AdxRibbonButton880)
        Me.AdxRibbonMenu60.Controls.Add(Me.AdxRibbonButton881)
        Me.AdxRibbonMenu60.Controls.Add(Me.AdxRibbonButton882)
        Me.AdxRibbonMenu60.Controls.Add(Me.AdxRibbonButton883)
        Me.AdxRibbonMenu60.Controls.Add(Me.AdxRibbonButton395)
        Me.AdxRibbonMenu60.Controls.Add(Me.AdxRibbonButton396)
        Me.AdxRibbonMenu60.Controls.Add(Me.AdxRibbonButton398)
        Me.AdxRibbonMenu60.Id = "adxRibbonMenu_394892d7e0f54b42840e543f3b9bfda5"
        Me.AdxRibbonMenu60.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu60.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton880
        '
        Me.AdxRibbonButton880.Caption = "BLS EMPLOYMENT ESTIMATES (SA)"
        Me.AdxRibbonButton880.Description = "Availability: All"
        Me.AdxRibbonButton880.Id = "adxRibbonButton_848a98c971e544f0a8d3b6e220e0864d"
        Me.AdxRibbonButton880.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton880.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton881
        '
        Me.AdxRibbonButton881.Caption = "EMPLOYMENT BY INDUSTRY"
        Me.AdxRibbonButton881.Description = "Availability: All"
        Me.AdxRibbonButton881.Id = "adxRibbonButton_195d83d789104c4daecf9e3c97795ba5"
        Me.AdxRibbonButton881.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton881.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton882
        '
        Me.AdxRibbonButton882.Caption = "EMPLOYMENT - GOODS PRODUCING INDUSTRIES"
        Me.AdxRibbonButton882.Description = "Availability: All"
        Me.AdxRibbonButton882.Id = "adxRibbonButton_18ec46a8f66a4270911b20c943b03aae"
        Me.AdxRibbonButton882.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton882.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton883
        '
        Me.AdxRibbonButton883.Caption = "REAL PERSONAL INCOME"
        Me.AdxRibbonButton883.Description = "Availability: All"
        Me.AdxRibbonButton883.Id = "adxRibbonButton_ad4341670f1e41b78e4ed365ebb125bd"
        Me.AdxRibbonButton883.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton883.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton395
        '
        Me.AdxRibbonButton395.Caption = "EMPLOYMENT - TOTAL NON-FARM PRIVATE"
        Me.AdxRibbonButton395.Description = "Availability: All"
        Me.AdxRibbonButton395.Id = "adxRibbonButton_bf59ccb4a6ee45569c60c186ccedfd9f"
        Me.AdxRibbonButton395.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton395.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton396
        '
        Me.AdxRibbonButton396.Caption = "EMPLOYMENT BY SECTOR"
        Me.AdxRibbonButton396.Description = "Availability: All"
        Me.AdxRibbonButton396.Id = "adxRibbonButton_2f0ba49ac14b4c159a442713d76b13fd"
        Me.AdxRibbonButton396.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton396.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton398
        '
        Me.AdxRibbonButton398.Caption = "EMPLOYMENT - PRIVATE SERVICE"
        Me.AdxRibbonButton398.Description = "Availability: All"
        Me.AdxRibbonButton398.Id = "adxRibbonButton_d8e08136fbca48bf809bc24c0aac60b6"
        Me.AdxRibbonButton398.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton398.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu20
        '
        Me.AdxRibbonMenu20.Caption = "Bank of England Statistics"
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton351)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton359)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton361)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton388)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton389)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton391)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton392)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton393)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton397)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton403)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton404)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton405)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton406)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton418)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton420)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton422)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton423)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton425)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton426)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton429)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton435)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton437)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton440)
        Me.AdxRibbonMenu20.Controls.Add(Me.AdxRibbonButton441)
        Me.AdxRibbonMenu20.Id = "adxRibbonMenu_20bde8f7b64340bdb6b9ce334d55c494"
        Me.AdxRibbonMenu20.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu20.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton351
        '
        Me.AdxRibbonButton351.Caption = "3 MONTH EURIBOR"
        Me.AdxRibbonButton351.Description = "Availability: All"
        Me.AdxRibbonButton351.Id = "adxRibbonButton_f7dddb350ed3416cb672c5f28240d114"
        Me.AdxRibbonButton351.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton351.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton359
        '
        Me.AdxRibbonButton359.Caption = "4 UK BANKS' BASE RATES"
        Me.AdxRibbonButton359.Description = "Availability: All"
        Me.AdxRibbonButton359.Id = "adxRibbonButton_b25d80dfa6c44878a2b194a2e0504290"
        Me.AdxRibbonButton359.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton359.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton361
        '
        Me.AdxRibbonButton361.Caption = "CALCULATED 10 YEAR PAR GROSS REDEMPTION YIELD ON BRITISH GOVERNMENT SECURITIES"
        Me.AdxRibbonButton361.Description = "Availability: All"
        Me.AdxRibbonButton361.Id = "adxRibbonButton_04b9b7237d554a39a3fa7eb4f0ca3183"
        Me.AdxRibbonButton361.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton361.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton388
        '
        Me.AdxRibbonButton388.Caption = "ELIGIBLE BILLS DISCOUNT RATE, 1 MONTH"
        Me.AdxRibbonButton388.Description = "Availability: All"
        Me.AdxRibbonButton388.Id = "adxRibbonButton_6bc62dcf04cc4f0aa00d4ae999cbfba2"
        Me.AdxRibbonButton388.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton388.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton389
        '
        Me.AdxRibbonButton389.Caption = "ELIGIBLE BILLS DISCOUNT RATE, 3 MONTH"
        Me.AdxRibbonButton389.Description = "Availability: All"
        Me.AdxRibbonButton389.Id = "adxRibbonButton_1c25502d51c54dfb9287f9fc12013ec1"
        Me.AdxRibbonButton389.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton389.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton391
        '
        Me.AdxRibbonButton391.Caption = "EURO 3 MONTH INTERBANK LENDING RATE"
        Me.AdxRibbonButton391.Description = "Availability: All"
        Me.AdxRibbonButton391.Id = "adxRibbonButton_ad3736ae126644b7ac25478d38c27a9e"
        Me.AdxRibbonButton391.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton391.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton392
        '
        Me.AdxRibbonButton392.Caption = "EURO-COMMERCIAL PAPER RATES: 1 MONTH - EURO"
        Me.AdxRibbonButton392.Description = "Availability: All"
        Me.AdxRibbonButton392.Id = "adxRibbonButton_d28f49efcc7a47db8c4f032d517c7d47"
        Me.AdxRibbonButton392.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton392.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton393
        '
        Me.AdxRibbonButton393.Caption = "EURO-COMMERCIAL PAPER RATES: 1 MONTH - STERLING"
        Me.AdxRibbonButton393.Description = "Availability: All"
        Me.AdxRibbonButton393.Id = "adxRibbonButton_74827cae2a414979a2e6f3f098242750"
        Me.AdxRibbonButton393.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton393.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton397
        '
        Me.AdxRibbonButton397.Caption = "EURO-COMMERCIAL PAPER RATES: 3 MONTH - DOLLAR"
        Me.AdxRibbonButton397.Description = "Availability: All"
        Me.AdxRibbonButton397.Id = "adxRibbonButton_43e85710192b4b09911498a145fe8b79"
        Me.AdxRibbonButton397.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton397.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton403
        '
        Me.AdxRibbonButton403.Caption = "EURO-COMMERCIAL PAPER RATES: 6 MONTHS - STERLING"
        Me.AdxRibbonButton403.Description = "Availability: All"
        Me.AdxRibbonButton403.Id = "adxRibbonButton_290c369fccf74214ac9f7d1d1a6aaedf"
        Me.AdxRibbonButton403.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton403.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton404
        '
        Me.AdxRibbonButton404.Caption = "EURO-COMMERCIAL PAPER RATES:1 MONTH - DOLLAR"
        Me.AdxRibbonButton404.Description = "Availability: All"
        Me.AdxRibbonButton404.Id = "adxRibbonButton_574a84a8719446459248bb6e8b0fcdd2"
        Me.AdxRibbonButton404.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton404.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton405
        '
        Me.AdxRibbonButton405.Caption = "EURO-COMMERCIAL PAPER RATES:1 MONTH - EURO"
        Me.AdxRibbonButton405.Description = "Availability: All"
        Me.AdxRibbonButton405.Id = "adxRibbonButton_e4a50afdf253404b8da5f04e909d2a56"
        Me.AdxRibbonButton405.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton405.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton406
        '
        Me.AdxRibbonButton406.Caption = "EURO-COMMERCIAL PAPER RATES:1 MONTH - STERLING"
        Me.AdxRibbonButton406.Description = "Availability: All"
        Me.AdxRibbonButton406.Id = "adxRibbonButton_365cd6be2d39499494937719c6f12450"
        Me.AdxRibbonButton406.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton406.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton418
        '
        Me.AdxRibbonButton418.Caption = "GILT REPO INTEREST RATE, 1 MONTH"
        Me.AdxRibbonButton418.Description = "Availability: All"
        Me.AdxRibbonButton418.Id = "adxRibbonButton_f575353021d34e5cb12d11b4720246ab"
        Me.AdxRibbonButton418.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton418.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton420
        '
        Me.AdxRibbonButton420.Caption = "GILT REPO INTEREST RATE, 1 YEAR"
        Me.AdxRibbonButton420.Description = "Availability: All"
        Me.AdxRibbonButton420.Id = "adxRibbonButton_ffbea6c20e2d444bb6887048f333877e"
        Me.AdxRibbonButton420.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton420.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton422
        '
        Me.AdxRibbonButton422.Caption = "GILT REPO INTEREST RATE, 3 MONTHS"
        Me.AdxRibbonButton422.Description = "Availability: All"
        Me.AdxRibbonButton422.Id = "adxRibbonButton_c83b6777de3544cdae993074fdd10d70"
        Me.AdxRibbonButton422.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton422.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton423
        '
        Me.AdxRibbonButton423.Caption = "GILT REPO INTEREST RATE, 6 MONTHS"
        Me.AdxRibbonButton423.Description = "Availability: All"
        Me.AdxRibbonButton423.Id = "adxRibbonButton_513bc504d8ec46aab96d0ee68c4bf030"
        Me.AdxRibbonButton423.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton423.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton425
        '
        Me.AdxRibbonButton425.Caption = "GOLD PRICE AGAINST STERLING"
        Me.AdxRibbonButton425.Description = "Availability: All"
        Me.AdxRibbonButton425.Id = "adxRibbonButton_cce7d0cb75e84cd0b74d890627e8016a"
        Me.AdxRibbonButton425.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton425.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton426
        '
        Me.AdxRibbonButton426.Caption = "GOLD PRICE AGAINST US$"
        Me.AdxRibbonButton426.Description = "Availability: All"
        Me.AdxRibbonButton426.Id = "adxRibbonButton_bf126e743413469ea1c07d0322343a5d"
        Me.AdxRibbonButton426.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton426.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton429
        '
        Me.AdxRibbonButton429.Caption = "OFFICIAL BANK RATE"
        Me.AdxRibbonButton429.Description = "Availability: All"
        Me.AdxRibbonButton429.Id = "adxRibbonButton_334cef4dd0e04489a51a62c6ef36d045"
        Me.AdxRibbonButton429.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton429.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton435
        '
        Me.AdxRibbonButton435.Caption = "STERLING 1 MONTH MEAN INTERBANK LENDING RATE"
        Me.AdxRibbonButton435.Description = "Availability: All"
        Me.AdxRibbonButton435.Id = "adxRibbonButton_0b27fba178604c20b96f14c933df2c26"
        Me.AdxRibbonButton435.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton435.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton437
        '
        Me.AdxRibbonButton437.Caption = "STERLING 1 YEAR MEAN INTERBANK LENDING RATE"
        Me.AdxRibbonButton437.Description = "Availability: All"
        Me.AdxRibbonButton437.Id = "adxRibbonButton_3eda33deae014b0181b277d6266a9cce"
        Me.AdxRibbonButton437.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton437.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton440
        '
        Me.AdxRibbonButton440.Caption = "STERLING 3 MONTH MEAN INTERBANK LENDING RATE"
        Me.AdxRibbonButton440.Description = "Availability: All"
        Me.AdxRibbonButton440.Id = "adxRibbonButton_27f42ff80eb3484c981d8caebd9689e2"
        Me.AdxRibbonButton440.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton440.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton441
        '
        Me.AdxRibbonButton441.Caption = "STERLING 6 MONTH MEAN INTERBANK LENDING RATE"
        Me.AdxRibbonButton441.Description = "Availability: All"
        Me.AdxRibbonButton441.Id = "adxRibbonButton_4b83c6ba5e4e4799be9643b0caee6e1c"
        Me.AdxRibbonButton441.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton441.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu51
        '
        Me.AdxRibbonMenu51.Caption = "Bit Coin Data"
        Me.AdxRibbonMenu51.Controls.Add(Me.AdxRibbonMenu52)
        Me.AdxRibbonMenu51.Controls.Add(Me.AdxRibbonMenu53)
        Me.AdxRibbonMenu51.Id = "adxRibbonMenu_3e8200021bac4857abacf0b08f5cffe3"
        Me.AdxRibbonMenu51.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu51.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu52
        '
        Me.AdxRibbonMenu52.Caption = "Charts"
        Me.AdxRibbonMenu52.Controls.Add(Me.AdxRibbonButton884)
        Me.AdxRibbonMenu52.Controls.Add(Me.AdxRibbonButton885)
        Me.AdxRibbonMenu52.Controls.Add(Me.AdxRibbonButton886)
        Me.AdxRibbonMenu52.Id = "adxRibbonMenu_b438b9cf7f3d4941ad6f05386a7c3839"
        Me.AdxRibbonMenu52.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu52.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton884
        '
        Me.AdxRibbonButton884.Caption = "BITCOIN MARKETS (BCEUR)"
        Me.AdxRibbonButton884.Description = "Availability: All"
        Me.AdxRibbonButton884.Id = "adxRibbonButton_143969b6adff42238a72fa832461aba2"
        Me.AdxRibbonButton884.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton884.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton885
        '
        Me.AdxRibbonButton885.Caption = "BITCOIN MARKETS (ICBITUSD)"
        Me.AdxRibbonButton885.Description = "Availability: All"
        Me.AdxRibbonButton885.Id = "adxRibbonButton_49f024c9c4824d63a8fd46ff75393997"
        Me.AdxRibbonButton885.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton885.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton886
        '
        Me.AdxRibbonButton886.Caption = "BITCOIN MARKETS (RIPPLEXRP)"
        Me.AdxRibbonButton886.Description = "Availability: All"
        Me.AdxRibbonButton886.Id = "adxRibbonButton_03d1bda33ea34aac88f7bbe1d9db7c98"
        Me.AdxRibbonButton886.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton886.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu53
        '
        Me.AdxRibbonMenu53.Caption = "Block Chain"
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton887)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton888)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton889)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton890)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton891)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton892)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton893)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton894)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton895)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton896)
        Me.AdxRibbonMenu53.Controls.Add(Me.AdxRibbonButton897)
        Me.AdxRibbonMenu53.Id = "adxRibbonMenu_7a73248340244984b14edc4de5058e17"
        Me.AdxRibbonMenu53.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu53.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton887
        '
        Me.AdxRibbonButton887.Caption = "BITCOIN MARKET PRICE USD"
        Me.AdxRibbonButton887.Description = "Availability: All"
        Me.AdxRibbonButton887.Id = "adxRibbonButton_467fc7fff5ce461f82ea837ea147775e"
        Me.AdxRibbonButton887.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton887.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton888
        '
        Me.AdxRibbonButton888.Caption = "BITCOIN USD EXCHANGE TRADE VOLUME"
        Me.AdxRibbonButton888.Description = "Availability: All"
        Me.AdxRibbonButton888.Id = "adxRibbonButton_7ee201699ad84912bd6939ea3bd69087"
        Me.AdxRibbonButton888.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton888.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton889
        '
        Me.AdxRibbonButton889.Caption = "BITCOIN MINING OPERATING MARGIN"
        Me.AdxRibbonButton889.Description = "Availability: All"
        Me.AdxRibbonButton889.Id = "adxRibbonButton_4728a22798f3401aba209389eb405734"
        Me.AdxRibbonButton889.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton889.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton890
        '
        Me.AdxRibbonButton890.Caption = "TOTAL BITCOINS"
        Me.AdxRibbonButton890.Description = "Availability: All"
        Me.AdxRibbonButton890.Id = "adxRibbonButton_c7926134f3f14ce9905c50e50a1af6eb"
        Me.AdxRibbonButton890.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton890.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton891
        '
        Me.AdxRibbonButton891.Caption = "BITCOIN COST PER TRANSACTION"
        Me.AdxRibbonButton891.Description = "Availability: All"
        Me.AdxRibbonButton891.Id = "adxRibbonButton_0704a9c5faed465ca61483e2c326b682"
        Me.AdxRibbonButton891.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton891.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton892
        '
        Me.AdxRibbonButton892.Caption = "BITCOIN TOTAL OUTPUT VOLUME"
        Me.AdxRibbonButton892.Description = "Availability: All"
        Me.AdxRibbonButton892.Id = "adxRibbonButton_e5c159c5a61943848563cf48a7607bc2"
        Me.AdxRibbonButton892.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton892.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton893
        '
        Me.AdxRibbonButton893.Caption = "BITCOIN MINERS REVENUE"
        Me.AdxRibbonButton893.Description = "Availability: All"
        Me.AdxRibbonButton893.Id = "adxRibbonButton_2341c756cda3462ba9aff7f9d34124c1"
        Me.AdxRibbonButton893.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton893.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton894
        '
        Me.AdxRibbonButton894.Caption = "BITCOIN TOTAL NUMBER OF TRANSACTIONS"
        Me.AdxRibbonButton894.Description = "Availability: All"
        Me.AdxRibbonButton894.Id = "adxRibbonButton_861104aa968e4fdb982478d982943866"
        Me.AdxRibbonButton894.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton894.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton895
        '
        Me.AdxRibbonButton895.Caption = "BITCOIN MARKET CAPITALIZATION"
        Me.AdxRibbonButton895.Description = "Availability: All"
        Me.AdxRibbonButton895.Id = "adxRibbonButton_77d9d8550efc458b9022947a76859080"
        Me.AdxRibbonButton895.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton895.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton896
        '
        Me.AdxRibbonButton896.Caption = "BITCOIN HASH RATE"
        Me.AdxRibbonButton896.Description = "Availability: All"
        Me.AdxRibbonButton896.Id = "adxRibbonButton_ab9942b29969458ba7e0c8b9bc7f7957"
        Me.AdxRibbonButton896.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton896.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton897
        '
        Me.AdxRibbonButton897.Caption = "BITCOIN AVERAGE BLOCK SIZE"
        Me.AdxRibbonButton897.Description = "Availability: All"
        Me.AdxRibbonButton897.Id = "adxRibbonButton_4a33eea036354f6f8ab9c24048273d4f"
        Me.AdxRibbonButton897.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton897.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu55
        '
        Me.AdxRibbonMenu55.Caption = "Economic Cycle Research Institute"
        Me.AdxRibbonMenu55.Controls.Add(Me.AdxRibbonButton898)
        Me.AdxRibbonMenu55.Controls.Add(Me.AdxRibbonButton899)
        Me.AdxRibbonMenu55.Controls.Add(Me.AdxRibbonButton900)
        Me.AdxRibbonMenu55.Id = "adxRibbonMenu_810a6b286597472e88253485add3028a"
        Me.AdxRibbonMenu55.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu55.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton898
        '
        Me.AdxRibbonButton898.Caption = "U.S. WEEKLY LEADING INDEX"
        Me.AdxRibbonButton898.Description = "Availability: All"
        Me.AdxRibbonButton898.Id = "adxRibbonButton_3c22845f4dee41aabe2d762ac5f5e1f2"
        Me.AdxRibbonButton898.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton898.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton899
        '
        Me.AdxRibbonButton899.Caption = "U.S. MONTHLY LAGGING INDEX"
        Me.AdxRibbonButton899.Description = "Availability: All"
        Me.AdxRibbonButton899.Id = "adxRibbonButton_b06b2a6348fc49a3b7f706106a3a73cd"
        Me.AdxRibbonButton899.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton899.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton900
        '
        Me.AdxRibbonButton900.Caption = "U.S. MONTHLY COINCIDENT INDEX"
        Me.AdxRibbonButton900.Description = "Availability: All"
        Me.AdxRibbonButton900.Id = "adxRibbonButton_e56fff3b998242f784f16e7a7f46c4ac"
        Me.AdxRibbonButton900.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton900.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu59
        '
        Me.AdxRibbonMenu59.Caption = "The Economist"
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton901)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton902)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton903)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton904)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton905)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton906)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton907)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton908)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton909)
        Me.AdxRibbonMenu59.Controls.Add(Me.AdxRibbonButton910)
        Me.AdxRibbonMenu59.Id = "adxRibbonMenu_b555b7815f3d443eb4e6a11ba98ffeec"
        Me.AdxRibbonMenu59.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu59.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton901
        '
        Me.AdxRibbonButton901.Caption = "BIG MAC INDEX - AUSTRALIA"
        Me.AdxRibbonButton901.Description = "Availability: All"
        Me.AdxRibbonButton901.Id = "adxRibbonButton_fd41b396d500472a8aae9f1609bb8619"
        Me.AdxRibbonButton901.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton901.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton902
        '
        Me.AdxRibbonButton902.Caption = "BIG MAC INDEX - BRAZIL"
        Me.AdxRibbonButton902.Description = "Availability: All"
        Me.AdxRibbonButton902.Id = "adxRibbonButton_a3ec9d29e3db4a57b8b758636b9bfab0"
        Me.AdxRibbonButton902.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton902.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton903
        '
        Me.AdxRibbonButton903.Caption = "BIG MAC INDEX - BRITAIN"
        Me.AdxRibbonButton903.Description = "Availability: All"
        Me.AdxRibbonButton903.Id = "adxRibbonButton_437ce19b1ccd40d090f11a7ee296a60d"
        Me.AdxRibbonButton903.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton903.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton904
        '
        Me.AdxRibbonButton904.Caption = "BIG MAC INDEX - CANADA"
        Me.AdxRibbonButton904.Description = "Availability: All"
        Me.AdxRibbonButton904.Id = "adxRibbonButton_319cc862623d42e2abc60d2e47bbba23"
        Me.AdxRibbonButton904.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton904.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton905
        '
        Me.AdxRibbonButton905.Caption = "BIG MAC INDEX - CHINA"
        Me.AdxRibbonButton905.Description = "Availability: All"
        Me.AdxRibbonButton905.Id = "adxRibbonButton_ba69c7a5f8c1461fa83215941b0e477e"
        Me.AdxRibbonButton905.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton905.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton906
        '
        Me.AdxRibbonButton906.Caption = "BIG MAC INDEX - FRANCE"
        Me.AdxRibbonButton906.Description = "Availability: All"
        Me.AdxRibbonButton906.Id = "adxRibbonButton_f51d110f4dab467e866e3bff52fa5c2b"
        Me.AdxRibbonButton906.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton906.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton907
        '
        Me.AdxRibbonButton907.Caption = "BIG MAC INDEX - GERMANY"
        Me.AdxRibbonButton907.Description = "Availability: All"
        Me.AdxRibbonButton907.Id = "adxRibbonButton_43d6afb626bb46a086d0b78de1558e4e"
        Me.AdxRibbonButton907.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton907.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton908
        '
        Me.AdxRibbonButton908.Caption = "BIG MAC INDEX - INDIA"
        Me.AdxRibbonButton908.Description = "Availability: All"
        Me.AdxRibbonButton908.Id = "adxRibbonButton_ed0152e696d64776b98bcc01d75314f8"
        Me.AdxRibbonButton908.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton908.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton909
        '
        Me.AdxRibbonButton909.Caption = "BIG MAC INDEX - JAPAN"
        Me.AdxRibbonButton909.Description = "Availability: All"
        Me.AdxRibbonButton909.Id = "adxRibbonButton_63fdad0068324d5e861a6628541bd5f2"
        Me.AdxRibbonButton909.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton909.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton910
        '
        Me.AdxRibbonButton910.Caption = "BIG MAC INDEX - UNITED STATES"
        Me.AdxRibbonButton910.Description = "Availability: All"
        Me.AdxRibbonButton910.Id = "adxRibbonButton_87fa52c0c1a64af78f61f7be513a97de"
        Me.AdxRibbonButton910.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton910.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'FREDUS
        '
        Me.FREDUS.Caption = "Federal Reserve (US Data)"
        Me.FREDUS.Controls.Add(Me.GDP)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton2)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton3)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton7)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton8)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton9)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton10)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton11)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton12)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton13)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton14)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton15)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton16)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton17)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton18)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton19)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton20)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton21)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton22)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton23)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton24)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton25)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton26)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton27)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton28)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton29)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton30)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton31)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton32)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton33)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton34)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton35)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton36)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton37)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton38)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton39)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton40)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton41)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton42)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton43)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton44)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton45)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton46)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton47)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton48)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton50)
        Me.FREDUS.Controls.Add(Me.AdxRibbonButton55)
        Me.FREDUS.Id = "adxRibbonMenu_14b0830106e24533a25fc4bda5c169e5"
        Me.FREDUS.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.FREDUS.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.FREDUS.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        '
        'GDP
        '
        Me.GDP.Caption = "GDP"
        Me.GDP.Description = "Availability: All"
        Me.GDP.Id = "adxRibbonButton_3645fd743cc242dbbba6a91c4cc36c01"
        Me.GDP.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.GDP.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton2
        '
        Me.AdxRibbonButton2.Caption = "REAL GROSS DOMESTIC PRODUCT"
        Me.AdxRibbonButton2.Description = "Availability: All"
        Me.AdxRibbonButton2.Id = "adxRibbonButton_99636b0d7f874251bad1ce262ec3fe4e"
        Me.AdxRibbonButton2.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton2.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton3
        '
        Me.AdxRibbonButton3.Caption = "REAL POTENTIAL GROSS DOMESTIC PRODUCT"
        Me.AdxRibbonButton3.Description = "Availability: All"
        Me.AdxRibbonButton3.Id = "adxRibbonButton_f6e28160104b4b87ad9fbc8d6ed285a8"
        Me.AdxRibbonButton3.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton3.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton7
        '
        Me.AdxRibbonButton7.Caption = "CONSUMER PRICE INDEX FOR ALL URBAN CONSUMERS: ALL ITEMS"
        Me.AdxRibbonButton7.Description = "Availability: All"
        Me.AdxRibbonButton7.Id = "adxRibbonButton_d9b5902bd8124789b8e38710353ba2a5"
        Me.AdxRibbonButton7.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton7.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton8
        '
        Me.AdxRibbonButton8.Caption = "CONSUMER PRICE INDEX FOR ALL URBAN CONSUMERS: ALL ITEMS LESS FOOD & ENERGY"
        Me.AdxRibbonButton8.Description = "Availability: All"
        Me.AdxRibbonButton8.Id = "adxRibbonButton_0a4de3798d5e4b31a651c60d50cd98b4"
        Me.AdxRibbonButton8.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton8.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton9
        '
        Me.AdxRibbonButton9.Caption = "GROSS DOMESTIC PRODUCT: IMPLICIT PRICE DEFLATOR"
        Me.AdxRibbonButton9.Description = "Availability: All"
        Me.AdxRibbonButton9.Id = "adxRibbonButton_d1a2fefdfd814049873e77bcc0e8cf42"
        Me.AdxRibbonButton9.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton9.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton10
        '
        Me.AdxRibbonButton10.Caption = "ST. LOUIS ADJUSTED MONETARY BASE"
        Me.AdxRibbonButton10.Description = "Availability: All"
        Me.AdxRibbonButton10.Id = "adxRibbonButton_648a5b08062645138fbb975ebef61114"
        Me.AdxRibbonButton10.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton10.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton11
        '
        Me.AdxRibbonButton11.Caption = "M1 MONEY STOCK"
        Me.AdxRibbonButton11.Description = "Availability: All"
        Me.AdxRibbonButton11.Id = "adxRibbonButton_d644955cd90c4886bb8ce6d775d897f3"
        Me.AdxRibbonButton11.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton11.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton12
        '
        Me.AdxRibbonButton12.Caption = "M2 MONEY STOCK"
        Me.AdxRibbonButton12.Description = "Availability: All"
        Me.AdxRibbonButton12.Id = "adxRibbonButton_527897727fd94aa3a9827e997bb367a6"
        Me.AdxRibbonButton12.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton12.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton13
        '
        Me.AdxRibbonButton13.Caption = "VELOCITY OF M1 MONEY STOCK"
        Me.AdxRibbonButton13.Description = "Availability: All"
        Me.AdxRibbonButton13.Id = "adxRibbonButton_d3bfffc4fcd44c87aa7ba45430d9d7c4"
        Me.AdxRibbonButton13.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton13.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton14
        '
        Me.AdxRibbonButton14.Caption = "VELOCITY OF M2 MONEY STOCK"
        Me.AdxRibbonButton14.Description = "Availability: All"
        Me.AdxRibbonButton14.Id = "adxRibbonButton_f418a195fe13417f9bf0a6e36e07b810"
        Me.AdxRibbonButton14.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton14.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton15
        '
        Me.AdxRibbonButton15.Caption = "EFFECTIVE FEDERAL FUNDS RATE"
        Me.AdxRibbonButton15.Description = "Availability: All"
        Me.AdxRibbonButton15.Id = "adxRibbonButton_6c5aad7c835e493ca314cd34eb1529b8"
        Me.AdxRibbonButton15.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton15.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton16
        '
        Me.AdxRibbonButton16.Caption = "3-MONTH TREASURY BILL: SECONDARY MARKET RATE"
        Me.AdxRibbonButton16.Description = "Availability: All"
        Me.AdxRibbonButton16.Id = "adxRibbonButton_8d5a66cfcd8f460b91d7c9031d45dcf8"
        Me.AdxRibbonButton16.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton16.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton17
        '
        Me.AdxRibbonButton17.Caption = "5-YEAR TREASURY CONSTANT MATURITY RATE"
        Me.AdxRibbonButton17.Description = "Availability: All"
        Me.AdxRibbonButton17.Id = "adxRibbonButton_22c1c54396ee4ae99a861632f923d602"
        Me.AdxRibbonButton17.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton17.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton18
        '
        Me.AdxRibbonButton18.Caption = "10-YEAR TREASURY CONSTANT MATURITY RATE"
        Me.AdxRibbonButton18.Description = "Availability: All"
        Me.AdxRibbonButton18.Id = "adxRibbonButton_657576b0fe9848e09e6da9b60fa254b6"
        Me.AdxRibbonButton18.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton18.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton19
        '
        Me.AdxRibbonButton19.Caption = "30-YEAR TREASURY CONSTANT MATURITY RATE"
        Me.AdxRibbonButton19.Description = "Availability: All"
        Me.AdxRibbonButton19.Id = "adxRibbonButton_5031b630da4440078a0bd20b4feeab7c"
        Me.AdxRibbonButton19.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton19.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton20
        '
        Me.AdxRibbonButton20.Caption = "5-YEAR BREAKEVEN INFLATION RATE"
        Me.AdxRibbonButton20.Description = "Availability: All"
        Me.AdxRibbonButton20.Id = "adxRibbonButton_5ba43d0e27334ef599346bea3ab7f7f7"
        Me.AdxRibbonButton20.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton20.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton21
        '
        Me.AdxRibbonButton21.Caption = "10-YEAR BREAKEVEN INFLATION RATE"
        Me.AdxRibbonButton21.Description = "Availability: All"
        Me.AdxRibbonButton21.Id = "adxRibbonButton_f60bc250f642489f852c6289ab177779"
        Me.AdxRibbonButton21.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton21.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton22
        '
        Me.AdxRibbonButton22.Caption = "5-YEAR, 5-YEAR FORWARD INFLATION EXPECTATION RATE"
        Me.AdxRibbonButton22.Description = "Availability: All"
        Me.AdxRibbonButton22.Id = "adxRibbonButton_c1e4b7e1d784451a8b610e4414f51657"
        Me.AdxRibbonButton22.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton22.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton23
        '
        Me.AdxRibbonButton23.Caption = "TED SPREAD"
        Me.AdxRibbonButton23.Description = "Availability: All"
        Me.AdxRibbonButton23.Id = "adxRibbonButton_9aea724d68c44aba82276afe1490be4e"
        Me.AdxRibbonButton23.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton23.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton24
        '
        Me.AdxRibbonButton24.Caption = "BANK PRIME LOAN RATE"
        Me.AdxRibbonButton24.Description = "Availability: All"
        Me.AdxRibbonButton24.Id = "adxRibbonButton_cb6c54cba288423e9a510de55eaff33d"
        Me.AdxRibbonButton24.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton24.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton25
        '
        Me.AdxRibbonButton25.Caption = "CIVILIAN UNEMPLOYMENT RATE"
        Me.AdxRibbonButton25.Description = "Availability: All"
        Me.AdxRibbonButton25.Id = "adxRibbonButton_ba1afe07eea740fc916953e9d29ec4dc"
        Me.AdxRibbonButton25.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton25.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton26
        '
        Me.AdxRibbonButton26.Caption = "NATURAL RATE OF UNEMPLOYMENT (LONG-TERM)"
        Me.AdxRibbonButton26.Description = "Availability: All"
        Me.AdxRibbonButton26.Id = "adxRibbonButton_49ae02cea5da4c918828337ff3c6b21e"
        Me.AdxRibbonButton26.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton26.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton27
        '
        Me.AdxRibbonButton27.Caption = "NATURAL RATE OF UNEMPLOYMENT (SHORT-TERM)"
        Me.AdxRibbonButton27.Description = "Availability: All"
        Me.AdxRibbonButton27.Id = "adxRibbonButton_4131f8b45e234b708147a6fd7d24c18c"
        Me.AdxRibbonButton27.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton27.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton28
        '
        Me.AdxRibbonButton28.Caption = "CIVILIAN LABOR FORCE PARTICIPATION RATE"
        Me.AdxRibbonButton28.Description = "Availability: All"
        Me.AdxRibbonButton28.Id = "adxRibbonButton_a2d13552ca444cc1b535d5d690492eb3"
        Me.AdxRibbonButton28.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton28.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton29
        '
        Me.AdxRibbonButton29.Caption = "CIVILIAN EMPLOYMENT-POPULATION RATIO"
        Me.AdxRibbonButton29.Description = "Availability: All"
        Me.AdxRibbonButton29.Id = "adxRibbonButton_fb052dd3c77043dbae99d6e763922e1e"
        Me.AdxRibbonButton29.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton29.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton30
        '
        Me.AdxRibbonButton30.Caption = "UNEMPLOYED"
        Me.AdxRibbonButton30.Description = "Availability: All"
        Me.AdxRibbonButton30.Id = "adxRibbonButton_25ca2e40927246dab86aed181453cfbf"
        Me.AdxRibbonButton30.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton30.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton31
        '
        Me.AdxRibbonButton31.Caption = "ALL EMPLOYEES: TOTAL NONFARM"
        Me.AdxRibbonButton31.Description = "Availability: All"
        Me.AdxRibbonButton31.Id = "adxRibbonButton_a44a0a8cbaf747f2b29963d342bfc85b"
        Me.AdxRibbonButton31.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton31.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton32
        '
        Me.AdxRibbonButton32.Caption = "ALL EMPLOYEES: MANUFACTURING"
        Me.AdxRibbonButton32.Description = "Availability: All"
        Me.AdxRibbonButton32.Id = "adxRibbonButton_54503d27f1094c619ef0382efc586fe8"
        Me.AdxRibbonButton32.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton32.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton33
        '
        Me.AdxRibbonButton33.Caption = "INITIAL CLAIMS"
        Me.AdxRibbonButton33.Description = "Availability: All"
        Me.AdxRibbonButton33.Id = "adxRibbonButton_eca568c52e6044489886f3fd15671a2c"
        Me.AdxRibbonButton33.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton33.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton34
        '
        Me.AdxRibbonButton34.Caption = "4-WEEK MOVING AVERAGE OF INITIAL CLAIMS"
        Me.AdxRibbonButton34.Description = "Availability: All"
        Me.AdxRibbonButton34.Id = "adxRibbonButton_1786377aab034045b26d5db3e6c1fcbd"
        Me.AdxRibbonButton34.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton34.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton35
        '
        Me.AdxRibbonButton35.Caption = "REAL MEDIAN HOUSEHOLD INCOME IN THE UNITED STATES"
        Me.AdxRibbonButton35.Description = "Availability: All"
        Me.AdxRibbonButton35.Id = "adxRibbonButton_c5a5d5b2103d45c79289a8bdc3008261"
        Me.AdxRibbonButton35.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton35.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton36
        '
        Me.AdxRibbonButton36.Caption = "REAL DISPOSABLE PERSONAL INCOME"
        Me.AdxRibbonButton36.Description = "Availability: All"
        Me.AdxRibbonButton36.Id = "adxRibbonButton_80fe618d782742d98bc25ff30e69c141"
        Me.AdxRibbonButton36.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton36.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton37
        '
        Me.AdxRibbonButton37.Caption = "PERSONAL CONSUMPTION EXPENDITURES"
        Me.AdxRibbonButton37.Description = "Availability: All"
        Me.AdxRibbonButton37.Id = "adxRibbonButton_a8bbc58a2fe44761add23f1a7d7a9b93"
        Me.AdxRibbonButton37.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton37.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton38
        '
        Me.AdxRibbonButton38.Caption = "PERSONAL CONSUMPTION EXPENDITURES: DURABLE GOODS"
        Me.AdxRibbonButton38.Description = "Availability: All"
        Me.AdxRibbonButton38.Id = "adxRibbonButton_d96c59f7f7814994bdd5b09bd26ccff2"
        Me.AdxRibbonButton38.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton38.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton39
        '
        Me.AdxRibbonButton39.Caption = "PERSONAL SAVING RATE"
        Me.AdxRibbonButton39.Description = "Availability: All"
        Me.AdxRibbonButton39.Id = "adxRibbonButton_75a659b0eb994c45b1fa511a8dc2a541"
        Me.AdxRibbonButton39.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton39.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton40
        '
        Me.AdxRibbonButton40.Caption = "REAL RETAIL AND FOOD SERVICES SALES"
        Me.AdxRibbonButton40.Description = "Availability: All"
        Me.AdxRibbonButton40.Id = "adxRibbonButton_2d570c98d0624770bf80efc5c891c1dc"
        Me.AdxRibbonButton40.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton40.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton41
        '
        Me.AdxRibbonButton41.Caption = "DISPOSABLE PERSONAL INCOME"
        Me.AdxRibbonButton41.Description = "Availability: All"
        Me.AdxRibbonButton41.Id = "adxRibbonButton_422291b6d8eb4a64929edea928f11e73"
        Me.AdxRibbonButton41.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton41.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton42
        '
        Me.AdxRibbonButton42.Caption = "INDUSTRIAL PRODUCTION INDEX"
        Me.AdxRibbonButton42.Description = "Availability: All"
        Me.AdxRibbonButton42.Id = "adxRibbonButton_fb0f9c282fc446a6badce930199d7b11"
        Me.AdxRibbonButton42.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton42.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton43
        '
        Me.AdxRibbonButton43.Caption = "CAPACITY UTILIZATION: TOTAL INDUSTRY"
        Me.AdxRibbonButton43.Description = "Availability: All"
        Me.AdxRibbonButton43.Id = "adxRibbonButton_7306a3940476486fab9e7722f1a1a62b"
        Me.AdxRibbonButton43.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton43.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton44
        '
        Me.AdxRibbonButton44.Caption = "HOUSING STARTS: TOTAL: NEW PRIVATELY OWNED HOUSING UNITS STARTED"
        Me.AdxRibbonButton44.Description = "Availability: All"
        Me.AdxRibbonButton44.Id = "adxRibbonButton_f97a35448fa740f7af51f5780a767c66"
        Me.AdxRibbonButton44.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton44.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton45
        '
        Me.AdxRibbonButton45.Caption = "TRADE WEIGHTED U.S. DOLLAR INDEX: BROAD"
        Me.AdxRibbonButton45.Description = "Availability: All"
        Me.AdxRibbonButton45.Id = "adxRibbonButton_6100c638136b4b35ac516a3c9f003083"
        Me.AdxRibbonButton45.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton45.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton46
        '
        Me.AdxRibbonButton46.Caption = "TRADE WEIGHTED U.S. DOLLAR INDEX: MAJOR CURRENCIES"
        Me.AdxRibbonButton46.Description = "Availability: All"
        Me.AdxRibbonButton46.Id = "adxRibbonButton_7f1a1b61eb0543a6b4b271cef0de153d"
        Me.AdxRibbonButton46.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton46.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton47
        '
        Me.AdxRibbonButton47.Caption = "FEDERAL DEBT: TOTAL PUBLIC DEBT"
        Me.AdxRibbonButton47.Description = "Availability: All"
        Me.AdxRibbonButton47.Id = "adxRibbonButton_94073642e68246c698b78f5c4cb120a4"
        Me.AdxRibbonButton47.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton47.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton48
        '
        Me.AdxRibbonButton48.Caption = "FEDERAL DEBT: TOTAL PUBLIC DEBT AS PERCENT OF GROSS DOMESTIC PRODUCT"
        Me.AdxRibbonButton48.Description = "Availability: All"
        Me.AdxRibbonButton48.Id = "adxRibbonButton_4a1c1f50999846998c227502a6271f9e"
        Me.AdxRibbonButton48.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton48.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton50
        '
        Me.AdxRibbonButton50.Caption = "COMMERCIAL AND INDUSTRIAL LOANS, ALL COMMERCIAL BANKS"
        Me.AdxRibbonButton50.Description = "Availability: All"
        Me.AdxRibbonButton50.Id = "adxRibbonButton_9eeda6b93f0e48cb8f0b873887a3ca1b"
        Me.AdxRibbonButton50.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton50.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton55
        '
        Me.AdxRibbonButton55.Caption = "INITIAL JOBLESS CLAIMS (SEASONALLY ADJUSTED)"
        Me.AdxRibbonButton55.Description = "Availability: All"
        Me.AdxRibbonButton55.Id = "adxRibbonButton_2e5189f7f5f746ed959485a0ffbd7f90"
        Me.AdxRibbonButton55.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton55.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonMenu7
        '
        Me.AdxRibbonMenu7.Caption = "IMF Cross Country Statistics"
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu8)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu34)
        Me.AdxRibbonMenu7.Controls.Add(Me.AdxRibbonMenu35)
    End Sub

#End Region

End Class
