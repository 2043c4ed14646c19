Imports MelmeTor.RtdServer

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>True once installerOfNewVersion has run in this session.</summary>
    Private versionChecked As Boolean = False

    ''' <summary>
    ''' Looks the symbol up through the C# part and shows its name, exchange and industry in the
    ''' ribbon's labels ("--" where the lookup gives nothing). Keeps industry and currentAssetClass
    ''' (the security type) for the buttons that read them.
    ''' </summary>
    Public Sub changeText(ByVal symbol As String)
        Dim name As String = "", exchange As String = ""
        industry = ""
        currentAssetClass = ""
        symbol = symbol.Trim().ToUpper()
        Try
            Dim quote As Object = QuoteInfoBuilder.Create().AddQuote(symbol).Execute()(symbol)
            name = lookedUp(quote, "description")
            exchange = lookedUp(quote, "exchange")
            currentAssetClass = lookedUp(quote, "security type")
            industry = lookedUp(QuoteInfoBuilderFundamentals.Create().AddQuotes({symbol}).Execute()(symbol), "industry")
        Catch ex As Exception
        End Try
        AdxRibbonLabel3.Caption = "Name: " & If(name = "", "--", name)
        AdxRibbonLabel5.Caption = "Exchange: " & If(exchange = "", "--", exchange)
        AdxRibbonLabel4.Caption = "Industry: " & If(industry = "", "--", industry)
    End Sub

    ''' <summary>The field's value, or "" where the quote is missing or holds a placeholder.</summary>
    Private Function lookedUp(ByVal quote As Object, ByVal field As String) As String
        If quote Is Nothing Then Return ""
        Dim value As String = CStr(quote.GetValue(field)).Trim()
        If value = "--" OrElse value = "N/A" OrElse value.StartsWith("Retrieving Data") Then Return ""
        Return value
    End Function

    ''' <summary>
    ''' The add-in's own version, set by Version in PribeNor.vbproj. My.Application.Info reads the
    ''' host's entry assembly whenever the host is a managed program, so this assembly is named.
    ''' </summary>
    Public ReadOnly Property thisVersion() As Version
        Get
            Return New ApplicationServices.AssemblyInfo(GetType(AddinModule).Assembly).Version
        End Get
    End Property

    ''' <summary>
    ''' Runs once per session and never throws: when the current version the C# part publishes is
    ''' newer than this add-in, tells the user it is available.
    ''' </summary>
    Public Sub installerOfNewVersion()
        If versionChecked Then Exit Sub
        versionChecked = True
        Try
            Dim current As New Version(PortRTFutures.checkVersion("currentVersion"))
            If thisVersion.CompareTo(current) < 0 Then
                MsgBox("Version " & current.ToString() & " of the MelmeTor Excel Add-In is available (this is v" & thisVersion.ToString() & ").", MsgBoxStyle.Information, "NEW VERSION")
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
