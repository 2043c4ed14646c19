Imports System.Windows.Forms
Imports System.Drawing
Imports AddinExpress.MSO
Imports System
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Security.Permissions

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Add-in Express automatic code "

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddinModule))
        Me.AdxRibbonButton1834.Caption = "Average True Range"
        Me.AdxRibbonButton1834.Id = "adxRibbonButton_16408eb18a854973b50ba1ccda75b95b"
        Me.AdxRibbonButton1834.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1834.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1835.Caption = "Bollinger Band %b"
        Me.AdxRibbonButton1835.Id = "adxRibbonButton_0e11e2fc23c942d9add2be7054af1f71"
        Me.AdxRibbonButton1835.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1835.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1836.Caption = "Bollinger Band Width %"
        Me.AdxRibbonButton1836.Id = "adxRibbonButton_617de8b8d04448c5b1f759891e1a8d6f"
        Me.AdxRibbonButton1836.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1836.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1837.Caption = "Chaikin Money Flow"
        Me.AdxRibbonButton1837.Id = "adxRibbonButton_9d26f354f886407bac33eeb16e0ff9e3"
        Me.AdxRibbonButton1837.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1837.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1838.Caption = "Commodity Channel Index"
        Me.AdxRibbonButton1838.Id = "adxRibbonButton_f44efa6d27104baca19f9b155a3dff3f"
        Me.AdxRibbonButton1838.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1838.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1839.Caption = "Detrended Price Oscillator"
        Me.AdxRibbonButton1839.Id = "adxRibbonButton_094f1f86b6974ef7908482a8abe851a9"
        Me.AdxRibbonButton1839.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1839.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1840.Caption = "Ease of Movement"
        Me.AdxRibbonButton1840.Id = "adxRibbonButton_0ee5d5240410479883fe4b4a025f73ae"
        Me.AdxRibbonButton1840.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1840.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1841.Caption = "Force Index"
        Me.AdxRibbonButton1841.Id = "adxRibbonButton_3cf7616b4e484105a5f4ab5af41c82a2"
        Me.AdxRibbonButton1841.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1841.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1842.Caption = "Historical Volatility"
        Me.AdxRibbonButton1842.Id = "adxRibbonButton_fca63812bb544cab850b781dcafcc405"
        Me.AdxRibbonButton1842.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1842.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1843.Caption = "MACD Line"
        Me.AdxRibbonButton1843.Id = "adxRibbonButton_cda5b0c2daa34985af306ca632b37c32"
        Me.AdxRibbonButton1843.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1843.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1844.Caption = "MACD EMA Signal"
        Me.AdxRibbonButton1844.Id = "adxRibbonButton_b48f0d919f3c4a84ae858c7f700af336"
        Me.AdxRibbonButton1844.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1844.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1845.Caption = "MACD Histogram"
        Me.AdxRibbonButton1845.Id = "adxRibbonButton_e0487a807bd145b5aa1132a6d3bba003"
        Me.AdxRibbonButton1845.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1845.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1846.Caption = "Mass Index"
        Me.AdxRibbonButton1846.Id = "adxRibbonButton_43910223c40246b6a9c2d1a24a526686"
        Me.AdxRibbonButton1846.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1846.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1847.Caption = "Money Flow Index"
        Me.AdxRibbonButton1847.Id = "adxRibbonButton_45619b551e164e42a8e989ba096c088a"
        Me.AdxRibbonButton1847.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1847.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1848.Caption = "Negative Volume Index"
        Me.AdxRibbonButton1848.Id = "adxRibbonButton_3ae9320a0823476e97db8869896f707d"
        Me.AdxRibbonButton1848.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1848.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1849.Caption = "Onbalance Volume"
        Me.AdxRibbonButton1849.Id = "adxRibbonButton_28eecc0f97644ae897092f195074234d"
        Me.AdxRibbonButton1849.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1849.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1850.Caption = "PPO Line"
        Me.AdxRibbonButton1850.Id = "adxRibbonButton_3c9a989d02ed47a19c4bd1a8a8462e2f"
        Me.AdxRibbonButton1850.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1850.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1851.Caption = "PPO EMA Signal"
        Me.AdxRibbonButton1851.Id = "adxRibbonButton_4650850967c34c9b8938e5f2ce6b4c0c"
        Me.AdxRibbonButton1851.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1851.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1852.Caption = "PPO Histogram"
        Me.AdxRibbonButton1852.Id = "adxRibbonButton_77c887106f5342fcb88757b90fe6ab0f"
        Me.AdxRibbonButton1852.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1852.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1853.Caption = "Positive Volume Index"
        Me.AdxRibbonButton1853.Id = "adxRibbonButton_cf279e92fe8d47f2ad9093eced0b28a5"
        Me.AdxRibbonButton1853.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1853.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1854.Caption = "Price times Volume SMA"
        Me.AdxRibbonButton1854.Id = "adxRibbonButton_2918f7943ff74689ba8ec9fadc2adaa8"
        Me.AdxRibbonButton1854.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1854.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1855.Caption = "Price Volume Trend"
        Me.AdxRibbonButton1855.Id = "adxRibbonButton_249c528977d5427a9e04834afe7fa46a"
        Me.AdxRibbonButton1855.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1855.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1856.Caption = "Relative Strength Index"
        Me.AdxRibbonButton1856.Id = "adxRibbonButton_f9c6fca3214c451aa75e5f247399af48"
        Me.AdxRibbonButton1856.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1856.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1857.Caption = "Cutlers RSI"
        Me.AdxRibbonButton1857.Id = "adxRibbonButton_b8dbf5f12e51409294bcb9e90a432af3"
        Me.AdxRibbonButton1857.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1857.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1858.Caption = "Reverse RSI"
        Me.AdxRibbonButton1858.Id = "adxRibbonButton_8be885035b0843d0835786adf215fdb1"
        Me.AdxRibbonButton1858.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1858.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1859.Caption = "Sharpe Ratio"
        Me.AdxRibbonButton1859.Id = "adxRibbonButton_fdc386010ffb4d8c878f9cb17b9291c7"
        Me.AdxRibbonButton1859.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1859.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1860.Caption = "Standard Deviation"
        Me.AdxRibbonButton1860.Id = "adxRibbonButton_b134bfa8c5284fee8293fe2f084b1893"
        Me.AdxRibbonButton1860.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1860.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1861.Caption = "Fast Stochastic %K"
        Me.AdxRibbonButton1861.Id = "adxRibbonButton_15a4c7fb109a4f118246c9507418d940"
        Me.AdxRibbonButton1861.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1861.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1862.Caption = "Fast Stochastic %D"
        Me.AdxRibbonButton1862.Id = "adxRibbonButton_73c7039a83924ac1a0fac3e570677c3a"
        Me.AdxRibbonButton1862.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1862.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1863.Caption = "Slow Stochastic %K"
        Me.AdxRibbonButton1863.Id = "adxRibbonButton_733847b573ca467db3c1a718401e30f0"
        Me.AdxRibbonButton1863.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1863.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1864.Caption = "Slow Stochastic %D"
        Me.AdxRibbonButton1864.Id = "adxRibbonButton_64ac89a9a6e34826913a59f817ef23c7"
        Me.AdxRibbonButton1864.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1864.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1865.Caption = "Full Stochastic %K"
        Me.AdxRibbonButton1865.Id = "adxRibbonButton_100223f2df6d48eb8e51325fe46430b3"
        Me.AdxRibbonButton1865.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1865.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1866.Caption = "Full Stochastic %D"
        Me.AdxRibbonButton1866.Id = "adxRibbonButton_4b64a0b6bbc646f58eca141eddff9d4f"
        Me.AdxRibbonButton1866.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1866.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1867.Caption = "Stochastic RSI"
        Me.AdxRibbonButton1867.Id = "adxRibbonButton_30375eb884a044fda5ab33901ce56730"
        Me.AdxRibbonButton1867.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1867.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1868.Caption = "TRIX"
        Me.AdxRibbonButton1868.Id = "adxRibbonButton_e6d635b64f534eecbb6b22242b7c8df5"
        Me.AdxRibbonButton1868.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1868.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1869.Caption = "Ultimate Oscillator"
        Me.AdxRibbonButton1869.Id = "adxRibbonButton_d92e10b089a548a08ad4496c5b6a8403"
        Me.AdxRibbonButton1869.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1869.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1870.Caption = "Chaikin Volatility"
        Me.AdxRibbonButton1870.Id = "adxRibbonButton_f9960427233b49b6bf9549472a09034a"
        Me.AdxRibbonButton1870.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1870.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1871.Caption = "Williams %R"
        Me.AdxRibbonButton1871.Id = "adxRibbonButton_53d4d381020c44ddb30bc57415d59f8f"
        Me.AdxRibbonButton1871.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1871.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu61.Caption = "Intraday Data"
        Me.AdxRibbonMenu61.Controls.Add(Me.AdxRibbonButton986)
        Me.AdxRibbonMenu61.Controls.Add(Me.AdxRibbonButton987)
        Me.AdxRibbonMenu61.Controls.Add(Me.AdxRibbonButton988)
        Me.AdxRibbonMenu61.Controls.Add(Me.AdxRibbonButton989)
        Me.AdxRibbonMenu61.Controls.Add(Me.AdxRibbonButton990)
        Me.AdxRibbonMenu61.Id = "adxRibbonMenu_ca637b480a2b41808ed3a2e18f90f4f1"
        Me.AdxRibbonMenu61.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonMenu61.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton986.Caption = "Open"
        Me.AdxRibbonButton986.Id = "adxRibbonButton_fab404d3902f431fbb656694ff637be3"
        Me.AdxRibbonButton986.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton986.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton987.Caption = "High"
        Me.AdxRibbonButton987.Id = "adxRibbonButton_1b507393902743bcb23ceff9ef377436"
        Me.AdxRibbonButton987.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton987.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton988.Caption = "Low"
        Me.AdxRibbonButton988.Id = "adxRibbonButton_d6ab448dd08d4e458159ffeba4998535"
        Me.AdxRibbonButton988.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton988.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton989.Caption = "Last"
        Me.AdxRibbonButton989.Id = "adxRibbonButton_555a45ff8dea41438b29783fff7b7064"
        Me.AdxRibbonButton989.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton989.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton990.Caption = "Volume"
        Me.AdxRibbonButton990.Id = "adxRibbonButton_700baba7bbe14cae9790c915b027fca6"
        Me.AdxRibbonButton990.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton990.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenuSeparator1.Caption = "Other"
        Me.AdxRibbonMenuSeparator1.Id = "adxRibbonMenuSeparator_68c252da65b94fcb87888435c53a124e"
        Me.AdxRibbonMenuSeparator1.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu64.Caption = "Optional Arguments"
        Me.AdxRibbonMenu64.Controls.Add(Me.AdxRibbonCheckBox1)
        Me.AdxRibbonMenu64.Controls.Add(Me.AdxRibbonCheckBox2)
        Me.AdxRibbonMenu64.Controls.Add(Me.AdxRibbonCheckBox3)
        Me.AdxRibbonMenu64.Controls.Add(Me.AdxRibbonCheckBox4)
        Me.AdxRibbonMenu64.Controls.Add(Me.AdxRibbonCheckBox11)
        Me.AdxRibbonMenu64.Description = "Refine your HistoricalData Function Command"
        Me.AdxRibbonMenu64.Dynamic = True
        Me.AdxRibbonMenu64.Id = "adxRibbonMenu_22fc0026c86b47d182721a5028a2a326"
        Me.AdxRibbonMenu64.Image = 0
        Me.AdxRibbonMenu64.ImageList = Me.ImageList3
        Me.AdxRibbonMenu64.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu64.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu64.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu64.ScreenTip = "Include Optional Arguments in Historical Data Function Commands"
        Me.AdxRibbonMenu64.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonMenu64.SuperTip = resources.GetString("AdxRibbonMenu64.SuperTip")
        Me.AdxRibbonCheckBox1.Caption = "Remove Dates"
        Me.AdxRibbonCheckBox1.Description = "Checking this will Remove the Dates of all HistoricalData Time-Series created by" & _
            " the Ribbon"
        Me.AdxRibbonCheckBox1.Id = "adxRibbonCheckBox_68ce9ab46058422c8f408589c65b6e94"
        Me.AdxRibbonCheckBox1.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonCheckBox2.Caption = "Reverse Order"
        Me.AdxRibbonCheckBox2.Description = "Checking this will Reverse the Order of all HistoricalData Time-Series created b" & _
            "y the Ribbon"
        Me.AdxRibbonCheckBox2.Id = "adxRibbonCheckBox_7f99fb5efe1d43908a220fb2861be8a9"
        Me.AdxRibbonCheckBox2.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonCheckBox3.Caption = "Transpose"
        Me.AdxRibbonCheckBox3.Description = "Checking this will Transpose all HistoricalData Time-Series created by the Ribbo" & _
            "n"
        Me.AdxRibbonCheckBox3.Id = "adxRibbonCheckBox_cd33617256de4fe7bc00ee767f661b95"
        Me.AdxRibbonCheckBox3.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonCheckBox4.Caption = "Remove Column Headers"
        Me.AdxRibbonCheckBox4.Description = "Checking this will Remove Column Headers of all HistoricalData Time-Series creat" & _
            "ed by the Ribbon"
        Me.AdxRibbonCheckBox4.Id = "adxRibbonCheckBox_1c8c8675b53b4af5902080236b952959"
        Me.AdxRibbonCheckBox4.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonCheckBox11.Caption = "Return Numerical Values Only"
        Me.AdxRibbonCheckBox11.Description = "Checking this will return the Numerical Values Only of all HistoricalData Time-S" & _
            "eries created by the Ribbon"
        Me.AdxRibbonCheckBox11.Id = "adxRibbonCheckBox_9f230274366644d3a12fdce73559b897"
        Me.AdxRibbonCheckBox11.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton377.Caption = "All Available Historical Data Fields"
        Me.AdxRibbonButton377.Id = "adxRibbonButton_e2502b4980c54f879f43f37b15b5a99b"
        Me.AdxRibbonButton377.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton377.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu99.Caption = "Ratings + Estimates"
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonMenuSeparator24)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1792)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonMenuSeparator21)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1810)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1079)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1084)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1811)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1812)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1813)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1112)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1158)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1159)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1160)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1163)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1161)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1162)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonMenuSeparator20)
        Me.AdxRibbonMenu99.Controls.Add(Me.AdxRibbonButton1164)
        Me.AdxRibbonMenu99.Id = "adxRibbonMenu_93ae46dc73824eb4a4f015b608804748"
        Me.AdxRibbonMenu99.Image = 11
        Me.AdxRibbonMenu99.ImageList = Me.ImageList2
        Me.AdxRibbonMenu99.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu99.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu99.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonMenuSeparator24.Caption = "Analyst Ratings"
        Me.AdxRibbonMenuSeparator24.Id = "adxRibbonMenuSeparator_56e4ee4a37d2496a8261678fadf54a08"
        Me.AdxRibbonMenuSeparator24.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1792.Caption = "Analyst Ratings"
        Me.AdxRibbonButton1792.Description = "Availability: US Equities"
        Me.AdxRibbonButton1792.Id = "adxRibbonButton_7d50ac54552d415ca2d560d5db82ca50"
        Me.AdxRibbonButton1792.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1792.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenuSeparator21.Caption = "Estimates"
        Me.AdxRibbonMenuSeparator21.Id = "adxRibbonMenuSeparator_3f6dcd116b47461cb3a16c2553693099"
        Me.AdxRibbonMenuSeparator21.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1810.Caption = "Average Price Target"
        Me.AdxRibbonButton1810.Id = "adxRibbonButton_21bc617cc27941f6b03ccdcd0e60a6e6"
        Me.AdxRibbonButton1810.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1810.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1079.Caption = "High Price Target"
        Me.AdxRibbonButton1079.Id = "adxRibbonButton_34e2745e8d42427983f9ce00fd015578"
        Me.AdxRibbonButton1079.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1079.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1084.Caption = "Low Price Target"
        Me.AdxRibbonButton1084.Id = "adxRibbonButton_1d19b954879c45759ce1fd02c0ea6e35"
        Me.AdxRibbonButton1084.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1084.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1811.Caption = "Current Year EPS Estimate"
        Me.AdxRibbonButton1811.Id = "adxRibbonButton_351ffb7485b64b1aae9212e3d2a125ff"
        Me.AdxRibbonButton1811.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1811.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1812.Caption = "Next Year EPS Estimate"
        Me.AdxRibbonButton1812.Id = "adxRibbonButton_5b6a00a7f21344e5a4437732950e40fc"
        Me.AdxRibbonButton1812.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1812.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1813.Caption = "Next Quarter EPS Estimate"
        Me.AdxRibbonButton1813.Id = "adxRibbonButton_3349774aa2d04e9e8555ace7bf4c58ee"
        Me.AdxRibbonButton1813.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1813.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1112.Caption = "Mean EPS Estimate"
        Me.AdxRibbonButton1112.Description = "Availability: US Equities"
        Me.AdxRibbonButton1112.Id = "adxRibbonButton_d3f9b20fb81b4f08a2d32e2a83974553"
        Me.AdxRibbonButton1112.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1112.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1158.Caption = "Median EPS Estimate"
        Me.AdxRibbonButton1158.Description = "Availability: US Equities"
        Me.AdxRibbonButton1158.Id = "adxRibbonButton_f81dfe72781343f7bc3b72954ca1d4b9"
        Me.AdxRibbonButton1158.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1158.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1159.Caption = "High EPS Estimate"
        Me.AdxRibbonButton1159.Description = "Availability: US Equities"
        Me.AdxRibbonButton1159.Id = "adxRibbonButton_40c40be1080b44c18b885315fdd0e908"
        Me.AdxRibbonButton1159.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1159.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1160.Caption = "Low EPS Estimate"
        Me.AdxRibbonButton1160.Description = "Availability: US Equities"
        Me.AdxRibbonButton1160.Id = "adxRibbonButton_75503fd4083a4783a0fcd8e47fb651eb"
        Me.AdxRibbonButton1160.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1160.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1163.Caption = "Standard Deviation Of EPS Estimates"
        Me.AdxRibbonButton1163.Description = "Availability: US Equities"
        Me.AdxRibbonButton1163.Id = "adxRibbonButton_20b9365f890a485e97ae43e1d1a72d86"
        Me.AdxRibbonButton1163.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1163.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1161.Caption = "Number of Reporting Analysts"
        Me.AdxRibbonButton1161.Description = "Availability: US Equities"
        Me.AdxRibbonButton1161.Id = "adxRibbonButton_427c70c0aff94042870a3dce44c0b05b"
        Me.AdxRibbonButton1161.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1161.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1162.Caption = "All Points"
        Me.AdxRibbonButton1162.Description = "Availability: US Equities"
        Me.AdxRibbonButton1162.Id = "adxRibbonButton_15480748132e42dca5626c96bc575dff"
        Me.AdxRibbonButton1162.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1162.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenuSeparator20.Caption = "Options"
        Me.AdxRibbonMenuSeparator20.Id = "adxRibbonMenuSeparator_b8acde65ced14ad8b9833a2b8a03736f"
        Me.AdxRibbonMenuSeparator20.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1164.Caption = "Ribbon Options"
        Me.AdxRibbonButton1164.Description = "If Checked, Optional Field is Active"
        Me.AdxRibbonButton1164.Id = "adxRibbonButton_6afa0a42af03495ab9f45a0a1f0f876a"
        Me.AdxRibbonButton1164.Image = 0
        Me.AdxRibbonButton1164.ImageList = Me.ImageList3
        Me.AdxRibbonButton1164.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton1164.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu19.Caption = "Recent News"
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonMenuSeparator23)
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonButton1785)
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonMenuSeparator22)
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonButton340)
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonButton341)
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonButton343)
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonButton345)
        Me.AdxRibbonMenu19.Controls.Add(Me.AdxRibbonButton346)
        Me.AdxRibbonMenu19.Id = "adxRibbonMenu_57249c4f34454ff9acaf807029fe0fa8"
        Me.AdxRibbonMenu19.Image = 10
        Me.AdxRibbonMenu19.ImageList = Me.ImageList1
        Me.AdxRibbonMenu19.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonMenu19.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu19.ScreenTip = "Access Live News Articles on a Given Ticker"
        Me.AdxRibbonMenu19.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonMenu19.SuperTip = "=News(Symbol, Field)"
        Me.AdxRibbonMenuSeparator23.Caption = "Historical News"
        Me.AdxRibbonMenuSeparator23.Id = "adxRibbonMenuSeparator_2485e7d0e85240b18297659eb22e2c8a"
        Me.AdxRibbonMenuSeparator23.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1785.Caption = "Historical News"
        Me.AdxRibbonButton1785.Id = "adxRibbonButton_2c12e43f88da438ba6f4f605bd38c1af"
        Me.AdxRibbonButton1785.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1785.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenuSeparator22.Caption = "Real Time News"
        Me.AdxRibbonMenuSeparator22.Id = "adxRibbonMenuSeparator_06d6f547edf84eb08359f6c83145a021"
        Me.AdxRibbonMenuSeparator22.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton340.Caption = "Article Title"
        Me.AdxRibbonButton340.Description = "Availability: All"
        Me.AdxRibbonButton340.Id = "adxRibbonButton_eb4b41a7831547cebd05decba8ce63d7"
        Me.AdxRibbonButton340.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton340.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton341.Caption = "Article Source"
        Me.AdxRibbonButton341.Description = "Availability: All"
        Me.AdxRibbonButton341.Id = "adxRibbonButton_6793e8eec1834b7b8cfd8f3a34c5ad32"
        Me.AdxRibbonButton341.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton341.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton343.Caption = "Article Time (UTC)"
        Me.AdxRibbonButton343.Description = "Availability: All"
        Me.AdxRibbonButton343.Id = "adxRibbonButton_b185670f856e43a18ddfbf3341abfa8b"
        Me.AdxRibbonButton343.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton343.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton345.Caption = "Article Date"
        Me.AdxRibbonButton345.Description = "Availability: All"
        Me.AdxRibbonButton345.Id = "adxRibbonButton_c9c3aed0324e416ea443eefc0b72d2bd"
        Me.AdxRibbonButton345.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton345.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton346.Caption = "Article URL"
        Me.AdxRibbonButton346.Description = "Availability: All"
        Me.AdxRibbonButton346.Id = "adxRibbonButton_101b7fca2e684befb38614274701d0b3"
        Me.AdxRibbonButton346.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton346.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu96.Caption = "Market Information"
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonMenuSeparator12)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1050)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonMenuSeparator11)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1051)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1052)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1053)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1054)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1055)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1056)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1057)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1058)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1059)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonMenuSeparator13)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton539)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1060)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonMenuSeparator25)
        Me.AdxRibbonMenu96.Controls.Add(Me.AdxRibbonButton1821)
        Me.AdxRibbonMenu96.Id = "adxRibbonMenu_a362354fed114f30a69992f3da5dd3f9"
        Me.AdxRibbonMenu96.Image = 1
        Me.AdxRibbonMenu96.ImageList = Me.ImageList6
        Me.AdxRibbonMenu96.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu96.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu96.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonMenuSeparator12.Caption = "All Sectors"
        Me.AdxRibbonMenuSeparator12.Id = "adxRibbonMenuSeparator_d6402b7728e342b9927d4395bba7577e"
        Me.AdxRibbonMenuSeparator12.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1050.Caption = "All Sectors"
        Me.AdxRibbonButton1050.Description = "Snapshot of All Sectors"
        Me.AdxRibbonButton1050.Id = "adxRibbonButton_4ef9a17638734948a59af632c20f2138"
        Me.AdxRibbonButton1050.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1050.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenuSeparator11.Caption = "Individual Sectors"
        Me.AdxRibbonMenuSeparator11.Id = "adxRibbonMenuSeparator_965ae50ad3144adeb10d125912754b1b"
        Me.AdxRibbonMenuSeparator11.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1051.Caption = "Basic Materials"
        Me.AdxRibbonButton1051.Id = "adxRibbonButton_1a04d1c4e2c54028a5238ed120489085"
        Me.AdxRibbonButton1051.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1051.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1052.Caption = "Conglomerates"
        Me.AdxRibbonButton1052.Id = "adxRibbonButton_67596b3d19944134b7b2700760ed11f9"
        Me.AdxRibbonButton1052.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1052.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1053.Caption = "Consumer Goods"
        Me.AdxRibbonButton1053.Id = "adxRibbonButton_130f217cac034800b58557b23273fb52"
        Me.AdxRibbonButton1053.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1053.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1054.Caption = "Financial"
        Me.AdxRibbonButton1054.Id = "adxRibbonButton_66fffdea48414fd1a4e641963001b711"
        Me.AdxRibbonButton1054.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1054.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1055.Caption = "Healthcare"
        Me.AdxRibbonButton1055.Id = "adxRibbonButton_3e5a6b66eb8240f2a4e3551dc8c62e35"
        Me.AdxRibbonButton1055.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1055.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1056.Caption = "Industrial Goods"
        Me.AdxRibbonButton1056.Id = "adxRibbonButton_99144aeef84042e5a1435a4646f86529"
        Me.AdxRibbonButton1056.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1056.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1057.Caption = "Services"
        Me.AdxRibbonButton1057.Id = "adxRibbonButton_6e2e15bebe4c4b03894379e0405c3dbf"
        Me.AdxRibbonButton1057.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1057.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1058.Caption = "Technology"
        Me.AdxRibbonButton1058.Id = "adxRibbonButton_0db3b6f9773847f0988b6c90281cd626"
        Me.AdxRibbonButton1058.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1058.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1059.Caption = "Utilities"
        Me.AdxRibbonButton1059.Id = "adxRibbonButton_7963adbb810b4be48f0d025c6180afe6"
        Me.AdxRibbonButton1059.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1059.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenuSeparator13.Caption = "Industries"
        Me.AdxRibbonMenuSeparator13.Id = "adxRibbonMenuSeparator_0867a7316c50404f88a573d7877fa65d"
        Me.AdxRibbonMenuSeparator13.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton539.Caption = "Get Similar Stocks to Ticker"
        Me.AdxRibbonButton539.Id = "adxRibbonButton_89a3619f19f546cc92556daf0e1a452e"
        Me.AdxRibbonButton539.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton539.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1060.Caption = "Pull Current Default Tickers' Industry / Competitors"
        Me.AdxRibbonButton1060.Description = "Availability: US Equities"
        Me.AdxRibbonButton1060.Id = "adxRibbonButton_c174df5d4cb74435851ee9e1bf27b9ff"
        Me.AdxRibbonButton1060.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1060.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenuSeparator25.Caption = "Other"
        Me.AdxRibbonMenuSeparator25.Id = "adxRibbonMenuSeparator_b7fbb52c2d4c4deea7e6cd10642c8e6b"
        Me.AdxRibbonMenuSeparator25.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1821.Caption = "Get Components"
        Me.AdxRibbonButton1821.Id = "adxRibbonButton_b87075ac7722465589a275dd03e857f0"
        Me.AdxRibbonButton1821.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1821.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.ImageList6.ImageStream = CType(resources.GetObject("ImageList6.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList6.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList6.Images.SetKeyName(0, "cloud-download-2.png")
        Me.ImageList6.Images.SetKeyName(1, "institution.png")
        Me.ImageList6.Images.SetKeyName(2, "calendar.png")
        Me.AdxRibbonMenu98.Caption = "Stock Screener"
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1114)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1115)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1116)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1117)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1118)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1119)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1120)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1121)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1122)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1123)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1124)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1125)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1126)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1127)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1128)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1129)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1130)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1131)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1132)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1133)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1134)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1135)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1136)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1137)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1138)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1139)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1140)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1141)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1142)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1143)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1144)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1145)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1146)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1147)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1148)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1149)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1150)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1151)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1152)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1153)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1154)
        Me.AdxRibbonMenu98.Controls.Add(Me.AdxRibbonButton1155)
        Me.AdxRibbonMenu98.Id = "adxRibbonMenu_c460b432e3c94a66bca3098700aa517f"
        Me.AdxRibbonMenu98.Image = 6
        Me.AdxRibbonMenu98.ImageList = Me.ImageList2
        Me.AdxRibbonMenu98.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu98.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonMenu98.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.AdxRibbonButton1114.Caption = "52 Week Highs at Latest Close"
        Me.AdxRibbonButton1114.Id = "adxRibbonButton_de5318a793d64847a548251a09c77af0"
        Me.AdxRibbonButton1114.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1114.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1115.Caption = "52 Week Highs in Last 3 Weeks"
        Me.AdxRibbonButton1115.Id = "adxRibbonButton_406b3f256fd94bd6bdab8401fb499977"
        Me.AdxRibbonButton1115.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1115.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1116.Caption = "52 Week Highs This Week"
        Me.AdxRibbonButton1116.Id = "adxRibbonButton_b9c8b5b856e941f7acb25102aaca2b0d"
        Me.AdxRibbonButton1116.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1116.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1117.Caption = "52 Week Lows at Latest Close"
        Me.AdxRibbonButton1117.Id = "adxRibbonButton_e5877d7af5a646aea1f02d602d971ae6"
        Me.AdxRibbonButton1117.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1117.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1118.Caption = "52 Week Lows This Week"
        Me.AdxRibbonButton1118.Id = "adxRibbonButton_31cfdc34abf04f8ca0c0b59f70daf362"
        Me.AdxRibbonButton1118.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1118.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1119.Caption = "ADX Bearish Trends"
        Me.AdxRibbonButton1119.Id = "adxRibbonButton_9836b92346384511acde71f72dfdd484"
        Me.AdxRibbonButton1119.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1119.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1120.Caption = "ADX Bullish Trends"
        Me.AdxRibbonButton1120.Id = "adxRibbonButton_0326f859c4664ceb9e9dd2ba2b054057"
        Me.AdxRibbonButton1120.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1120.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1121.Caption = "Bollinger Bands Converging"
        Me.AdxRibbonButton1121.Id = "adxRibbonButton_f9a69a1061f7474fafbe3b31d225b54c"
        Me.AdxRibbonButton1121.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1121.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1122.Caption = "Bollinger Bands Diverging"
        Me.AdxRibbonButton1122.Id = "adxRibbonButton_b46819f3815948228516c1e7317e0509"
        Me.AdxRibbonButton1122.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1122.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1123.Caption = "Bollinger near Upper Band"
        Me.AdxRibbonButton1123.Id = "adxRibbonButton_217641ad46bf4bf98405f43bbfb974da"
        Me.AdxRibbonButton1123.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1123.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1124.Caption = "CCI Buy Signals"
        Me.AdxRibbonButton1124.Id = "adxRibbonButton_23508deb23ca4666b408fe04ace93600"
        Me.AdxRibbonButton1124.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1124.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1125.Caption = "CCI Sell Signals"
        Me.AdxRibbonButton1125.Id = "adxRibbonButton_09c6ceebae9a44759eb27f6711aee85c"
        Me.AdxRibbonButton1125.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1125.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1126.Caption = "Close Moved above Moving Average 200"
        Me.AdxRibbonButton1126.Id = "adxRibbonButton_7685f458cad44847b081e252c1661156"
        Me.AdxRibbonButton1126.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1126.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1127.Caption = "Close Moved Below Moving Average 200"
        Me.AdxRibbonButton1127.Id = "adxRibbonButton_cf90469a03d944babeeb4e1be3815071"
        Me.AdxRibbonButton1127.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1127.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1128.Caption = "EMA 50/120 Bearish Crossovers"
        Me.AdxRibbonButton1128.Id = "adxRibbonButton_1b6bc8bf714b4ce5b035a6420ca36466"
        Me.AdxRibbonButton1128.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1128.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1129.Caption = "EMA 50/120 Bullish Crossovers"
        Me.AdxRibbonButton1129.Id = "adxRibbonButton_c98f9d3946e84b73b6cae3ead6e1b9af"
        Me.AdxRibbonButton1129.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1129.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1130.Caption = "Fast Stochastic Overbought"
        Me.AdxRibbonButton1130.Id = "adxRibbonButton_46b4beb0a3fa46db9877c1a418b2b63a"
        Me.AdxRibbonButton1130.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1130.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1131.Caption = "Fast Stochastic Oversold"
        Me.AdxRibbonButton1131.Id = "adxRibbonButton_a9cb657a6a634ebcb78807ff4191cbf5"
        Me.AdxRibbonButton1131.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1131.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1132.Caption = "High Volume Stocks"
        Me.AdxRibbonButton1132.Id = "adxRibbonButton_fe9862e4d65744a2920ce4ad1e2f2dfd"
        Me.AdxRibbonButton1132.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1132.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1133.Caption = "Large-Cap Stocks"
        Me.AdxRibbonButton1133.Id = "adxRibbonButton_d72f350287024856921581376b0db4f0"
        Me.AdxRibbonButton1133.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1133.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1134.Caption = "Low Volume Stocks"
        Me.AdxRibbonButton1134.Id = "adxRibbonButton_1dd7c1a6a705461f92de1638adff4a90"
        Me.AdxRibbonButton1134.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1134.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1135.Caption = "MACD Bearish Signal Cross"
        Me.AdxRibbonButton1135.Id = "adxRibbonButton_7ab3eff5d82244dd83534cbef9cbb66a"
        Me.AdxRibbonButton1135.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1135.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1136.Caption = "MACD Bullish SIgnal Cross"
        Me.AdxRibbonButton1136.Id = "adxRibbonButton_35483462976a4867a57909a0c64af377"
        Me.AdxRibbonButton1136.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1136.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1137.Caption = "NASDAQ Price % Gainers"
        Me.AdxRibbonButton1137.Id = "adxRibbonButton_0be438227a6f46ce88272ff00fc4d9b8"
        Me.AdxRibbonButton1137.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1137.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1138.Caption = "NASDAQ Price % Losers"
        Me.AdxRibbonButton1138.Id = "adxRibbonButton_372574e7b8ca450b8b9ad90f3e256e14"
        Me.AdxRibbonButton1138.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1138.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1139.Caption = "NASDAQ Volume Leaders"
        Me.AdxRibbonButton1139.Id = "adxRibbonButton_659d55c7e1254dd2bb869beb840e39c1"
        Me.AdxRibbonButton1139.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1139.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1140.Caption = "NYSE Price % Gainers"
        Me.AdxRibbonButton1140.Id = "adxRibbonButton_f7b31b853b1c436dacced7ad98c95617"
        Me.AdxRibbonButton1140.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1140.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1141.Caption = "NYSE Price % Losers"
        Me.AdxRibbonButton1141.Id = "adxRibbonButton_fcc818bf49c94894b18d12f0ac049b39"
        Me.AdxRibbonButton1141.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1141.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1142.Caption = "NYSE Volume Leaders"
        Me.AdxRibbonButton1142.Id = "adxRibbonButton_750b87da63df45b89084ab1e422bf4f4"
        Me.AdxRibbonButton1142.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1142.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1143.Caption = "On Balance Volume Decreasing"
        Me.AdxRibbonButton1143.Id = "adxRibbonButton_06c363db09fa43ada4ce0128a210cdd4"
        Me.AdxRibbonButton1143.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1143.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1144.Caption = "On Balance Volume Increasing"
        Me.AdxRibbonButton1144.Id = "adxRibbonButton_d31aeef6c19a41b5b5e0f5c87961570e"
        Me.AdxRibbonButton1144.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1144.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1145.Caption = "Parabolic SAR Buy Signals"
        Me.AdxRibbonButton1145.Id = "adxRibbonButton_74d2d8b4cdbb4b0caf69325e9f4bbe4b"
        Me.AdxRibbonButton1145.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1145.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1146.Caption = "Parabolic SAR Sell Signals"
        Me.AdxRibbonButton1146.Id = "adxRibbonButton_58f39adf36fa48ee9bf286df93de9cae"
        Me.AdxRibbonButton1146.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1146.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1147.Caption = "Price gapped down by 2% or more"
        Me.AdxRibbonButton1147.Id = "adxRibbonButton_71f598d4f81b425293fc1187f388c796"
        Me.AdxRibbonButton1147.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1147.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1148.Caption = "Price gapped up by 2% or more"
        Me.AdxRibbonButton1148.Id = "adxRibbonButton_9999603294b24b38ae240fc8ae643004"
        Me.AdxRibbonButton1148.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1148.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1149.Caption = "Recent Stock Splits"
        Me.AdxRibbonButton1149.Id = "adxRibbonButton_c99bb81ce80a4370b2610ea9fb8ed575"
        Me.AdxRibbonButton1149.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1149.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1150.Caption = "RSI Overbought"
        Me.AdxRibbonButton1150.Id = "adxRibbonButton_2aa308e412594faa96eb53ae75cd8435"
        Me.AdxRibbonButton1150.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1150.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1151.Caption = "RSI Oversold"
        Me.AdxRibbonButton1151.Id = "adxRibbonButton_60f27cc289484a19a01356b83e1cb6ba"
        Me.AdxRibbonButton1151.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1151.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1152.Caption = "TRIX Bearish Signal Cross"
        Me.AdxRibbonButton1152.Id = "adxRibbonButton_557e10f0d50c4ffcb7a515f9d1581e46"
        Me.AdxRibbonButton1152.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1152.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1153.Caption = "TRIX Bullish Signal Cross"
        Me.AdxRibbonButton1153.Id = "adxRibbonButton_f0e0e05d942d467f910564aa372d8f4c"
        Me.AdxRibbonButton1153.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1153.Ribbons = AddinExpress.MSO.ADXRibbons.msrExcelWorkbook
        Me.AdxRibbonButton1154.Caption = "Williams %R Overbought"
    End Sub

#End Region

End Class
