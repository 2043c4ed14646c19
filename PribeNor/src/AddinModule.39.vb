Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' The caption doubles as the symbol sent to CopyRealtime, so renaming this button in the
    ''' designer changes the data it requests. An empty caption is passed through as an empty
    ''' string. The other three arguments are the same fixed values in every realtime button.
    ''' </summary>
    Private Sub AdxRibbonButton1300_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1300.OnClick
        CopyRealtime(AdxRibbonButton1300.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The handler name, the button in its Handles clause and the button whose Caption is read all
    ''' carry 1301. When a handler is copied to make a new button, change all three together, or one
    ''' button ends up sending another button's caption.
    ''' </summary>
    Private Sub AdxRibbonButton1301_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1301.OnClick
        ' The Caption property is read at the moment of the click, not copied at load time. A
        ' caption assigned while Excel is running is therefore what the next click sends. For
        ' example, a caption of ES produces CopyRealtime("ES", "", False, "").
        CopyRealtime(AdxRibbonButton1301.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' sender, control and pressed are never read in this group. The body finds its button through
    ''' the field it names, not through sender. If this sub were attached to a second button in its
    ''' Handles clause, both buttons would send 1302's caption.
    ''' </summary>
    Private Sub AdxRibbonButton1302_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1302.OnClick
        ' No Try surrounds this call, unlike the two chain buttons, so any exception raised by
        ' CopyRealtime is not caught in this handler.
        CopyRealtime(AdxRibbonButton1302.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The Handles clause alone wires this sub to the button's click. VB accepts the clause only
    ''' for a field declared WithEvents. Removing it leaves the sub compiled but never run by a
    ''' click.
    ''' </summary>
    Private Sub AdxRibbonButton1303_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1303.OnClick
        ' Nothing trims or changes the caption on its way to CopyRealtime. A caption of CL with a
        ' trailing space is sent as "CL " with the space, and a lowercase caption stays lowercase.
        CopyRealtime(AdxRibbonButton1303.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1304_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1304.OnClick
        ' The three trailing arguments are positional. Changing the False or either empty string
        ' here alters the request for this one button only, so it stops matching the rest of the
        ' group.
        CopyRealtime(AdxRibbonButton1304.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1305_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1305.OnClick
        ' Two buttons with the same caption request the same symbol. Nothing in these handlers
        ' keeps captions unique or tells such buttons apart.
        CopyRealtime(AdxRibbonButton1305.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1306_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1306.OnClick
        ' The call is made directly on the click, so the handler returns only after CopyRealtime
        ' returns.
        CopyRealtime(AdxRibbonButton1306.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1307_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1307.OnClick
        ' The number in the field name is never passed anywhere; only the caption reaches
        ' CopyRealtime. Renaming the field sends nothing different, but the Handles clause and
        ' this line must follow the new name for the code to compile.
        CopyRealtime(AdxRibbonButton1307.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1308_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1308.OnClick
        ' Each realtime handler carries its own copy of the fixed arguments. If those shared
        ' values ever change, every CopyRealtime line in this file has to be edited one by one.
        CopyRealtime(AdxRibbonButton1308.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1309_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1309.OnClick
        ' A second click repeats the identical call. No state here records that this caption was
        ' already requested.
        CopyRealtime(AdxRibbonButton1309.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1310_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1310.OnClick
        ' Being Private, this sub can be called directly only from within AddinModule. Other code
        ' reaches it through the button's click.
        CopyRealtime(AdxRibbonButton1310.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1311_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1311.OnClick
        ' pressed is not consulted, so the same request is made on every click, whatever value
        ' arrives in it.
        CopyRealtime(AdxRibbonButton1311.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1312_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1312.OnClick
        CopyRealtime(AdxRibbonButton1312.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1313_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1313.OnClick
        ' Same call shape as its neighbours: caption first, then "", False and "", in that order.
        CopyRealtime(AdxRibbonButton1313.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1314_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1314.OnClick
        CopyRealtime(AdxRibbonButton1314.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Like the rest of this group, this handler's caption alone decides the symbol it asks for.
    ''' </summary>
    Private Sub AdxRibbonButton1317_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1317.OnClick
        ' With a caption of CL, this call becomes CopyRealtime("CL", "", False, ""). A blank
        ' caption becomes CopyRealtime("", "", False, "") and is still sent.
        CopyRealtime(AdxRibbonButton1317.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Inserts a futures chain list for F:CL over a five-year strip, with the Description field for
    ''' each contract.
    ''' </summary>
    Private Sub AdxRibbonButton1064_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1064.OnClick
        ' Any exception thrown by createFunctionAndInputs is swallowed, so a failed insert leaves
        ' the sheet unchanged and shows no message.
        Try
            ' The doubled quotes are VB escapes. The string value is therefore
            ' F:CL","ListType=Futures Chain","StripType=Five Year","IncludeField=Description, with
            ' a literal "," between parts and no quote at either end. Keep that shape when adding
            ' options: each new part goes after a "," separator.
            createFunctionAndInputs("MNChains", "F:CL"",""ListType=Futures Chain"",""StripType=Five Year"",""IncludeField=Description")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This differs from the five-year chain button in three ways. It uses a three-month strip, it
    ''' has a fixed AsOf value so the list does not follow the current date, and it asks for Settle
    ''' as well as Description.
    ''' </summary>
    Private Sub AdxRibbonButton1065_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1065.OnClick
        ' Failures are swallowed here as well.
        Try
            ' Same escaping as the five-year chain: the value is F:CL","ListType=Futures Chain",
            ' and so on. The IncludeField parts appear in the order Description, then Settle.
            createFunctionAndInputs("MNChains", "F:CL"",""ListType=Futures Chain"",""StripType=Three Month"",""AsOf=01/01/2006"",""IncludeField=Description"",""IncludeField=Settle")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Requests daily history for the caption's symbol, from oneYearAgo to todaysDate. Both dates
    ''' are whatever those members hold when the button is clicked. The first and last arguments are
    ''' always empty strings in these buttons. Unlike the chain buttons, this handler has no Try of
    ''' its own.
    ''' </summary>
    Private Sub AdxRibbonButton1358_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1358.OnClick
        ' The caption is the symbol here too, so a caption edit changes which series is requested.
        HistoricalDataConstructor("", AdxRibbonButton1358.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' The caption is the second argument here, not the first as in the realtime buttons. A handler
    ''' copied from one group to the other must move the caption into the matching slot, or the
    ''' symbol lands in the wrong parameter.
    ''' </summary>
    Private Sub AdxRibbonButton1359_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1359.OnClick
        ' With a caption of CL, this call becomes HistoricalDataConstructor("", "CL", oneYearAgo,
        ' todaysDate, "Daily", ""). Only the second argument changes from button to button.
        HistoricalDataConstructor("", AdxRibbonButton1359.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' As with the realtime buttons, the handler name, the Handles target and the Caption field all
    ''' carry 1360 and must stay in step.
    ''' </summary>
    Private Sub AdxRibbonButton1360_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1360.OnClick
        ' Both range members are read at the click. At any given moment, every history button in
        ' this file therefore asks for the same start and end. Changing either member shifts the
        ' range for all of them at once.
        HistoricalDataConstructor("", AdxRibbonButton1360.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1361_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1361.OnClick
        ' oneYearAgo is passed before todaysDate. Nothing here checks that the start comes before
        ' the end, so swapping them in one handler would reverse that button's range with no error
        ' raised in this handler.
        HistoricalDataConstructor("", AdxRibbonButton1361.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1362_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1362.OnClick
        ' "Daily" is a literal written separately in each history handler. Giving one button a
        ' different interval means editing only that button's literal.
        HistoricalDataConstructor("", AdxRibbonButton1362.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1363_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1363.OnClick
        ' No Try surrounds this call, so any exception thrown by HistoricalDataConstructor is not
        ' caught in this handler.
        HistoricalDataConstructor("", AdxRibbonButton1363.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1364_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1364.OnClick
        ' sender, control and pressed go unread here too. The body reaches its own button by name.
        HistoricalDataConstructor("", AdxRibbonButton1364.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1365_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1365.OnClick
        ' The caption is passed unchanged, with no trimming or case change, so surrounding spaces
        ' in it become part of the requested symbol.
        HistoricalDataConstructor("", AdxRibbonButton1365.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1366_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1366.OnClick
        ' A second click makes the identical request again; nothing here remembers an earlier one.
        HistoricalDataConstructor("", AdxRibbonButton1366.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1367_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1367.OnClick
        ' Because the call is positional, the two empty strings keep their slots only as long as
        ' the argument order here matches HistoricalDataConstructor's parameter order.
        HistoricalDataConstructor("", AdxRibbonButton1367.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1368_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1368.OnClick
        ' The dates are not computed in this handler. Whatever oneYearAgo and todaysDate hold is
        ' passed as it stands.
        HistoricalDataConstructor("", AdxRibbonButton1368.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1369_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1369.OnClick
        ' Last handler of the first history block; its caption is the only thing that sets it
        ' apart from the others.
        HistoricalDataConstructor("", AdxRibbonButton1369.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Same daily one-year history request as the handlers above. Only the button, and so the
    ''' caption used as the symbol, differs.
    ''' </summary>
    Private Sub AdxRibbonButton1582_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1582.OnClick
        ' Each handler holds its own copy of the literal arguments. A change to "Daily" or to
        ' either empty string must be repeated in every handler of both history blocks.
        HistoricalDataConstructor("", AdxRibbonButton1582.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' The Handles clause names AdxRibbonButton1583, which must be a WithEvents field for this
    ''' wiring to compile.
    ''' </summary>
    Private Sub AdxRibbonButton1583_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1583.OnClick
        ' For a caption of NG, the request is HistoricalDataConstructor("", "NG", oneYearAgo,
        ' todaysDate, "Daily", "").
        HistoricalDataConstructor("", AdxRibbonButton1583.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1584_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1584.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1584.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1585_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1585.OnClick
        ' The call runs directly on the click, so the handler does not return until
        ' HistoricalDataConstructor has returned.
        HistoricalDataConstructor("", AdxRibbonButton1585.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1586_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1586.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1586.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1587_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1587.OnClick
        ' A caption shared by two history buttons sends the same series twice. Nothing here
        ' enforces distinct captions.
        HistoricalDataConstructor("", AdxRibbonButton1587.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1588_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1588.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1588.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1589_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1589.OnClick
        ' pressed is ignored, so each click produces the same request.
        HistoricalDataConstructor("", AdxRibbonButton1589.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1590_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1590.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1590.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1591_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1591.OnClick
        ' Keep the caption in the second slot: passing it first, as the realtime buttons do, would
        ' put the symbol where these calls otherwise send an empty string.
        HistoricalDataConstructor("", AdxRibbonButton1591.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1592_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1592.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1592.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1593_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1593.OnClick
        ' Any change to oneYearAgo or todaysDate made before this click is already seen by this
        ' request, since both are read during the call.
        HistoricalDataConstructor("", AdxRibbonButton1593.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1594_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1594.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1594.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1595_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1595.OnClick
        ' The symbol is the caption exactly as displayed, so a caption edited for readability also
        ' changes the data requested.
        HistoricalDataConstructor("", AdxRibbonButton1595.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1596_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1596.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1596.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1597_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1597.OnClick
        ' No exception handling in this handler; failures are left to HistoricalDataConstructor.
        HistoricalDataConstructor("", AdxRibbonButton1597.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1598_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1598.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1598.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1599_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1599.OnClick
        ' Same six arguments as its neighbours, with only the caption differing.
        HistoricalDataConstructor("", AdxRibbonButton1599.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1600_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1600.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1600.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1601_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1601.OnClick
        ' Renaming this field leaves the request unchanged, but the name in the sub, the Handles
        ' clause and this line must all follow the rename to compile.
        HistoricalDataConstructor("", AdxRibbonButton1601.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1602_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1602.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1602.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1603_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1603.OnClick
        ' The numbers in these field names are not passed anywhere; they only tie each handler to
        ' its button.
        HistoricalDataConstructor("", AdxRibbonButton1603.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub


    Private Sub AdxRibbonButton1604_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1604.OnClick
        ' The blank line above this handler has no effect; the history handlers continue with the
        ' same call.
        HistoricalDataConstructor("", AdxRibbonButton1604.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1605_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1605.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1605.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1606_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1606.OnClick
        ' oneYearAgo comes before todaysDate, matching the start-then-end order used by every
        ' history call in this file.
        HistoricalDataConstructor("", AdxRibbonButton1606.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1607_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1607.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1607.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1608_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1608.OnClick
        ' A blank caption still triggers the call, with "" as the symbol argument; no check stops
        ' it here.
        HistoricalDataConstructor("", AdxRibbonButton1608.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub


    Private Sub AdxRibbonButton1609_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1609.OnClick
        ' This handler cannot tell which button was clicked except through the field it names,
        ' because sender and control are not read.
        HistoricalDataConstructor("", AdxRibbonButton1609.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1610_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1610.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1610.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1611_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1611.OnClick
        ' A repeated click sends the same request again, since no state is kept between clicks.
        HistoricalDataConstructor("", AdxRibbonButton1611.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1612_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1612.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1612.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1613_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1613.OnClick
        ' The "Daily" literal is compared nowhere in this file; its meaning rests entirely with
        ' HistoricalDataConstructor.
        HistoricalDataConstructor("", AdxRibbonButton1613.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1614_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1614.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1614.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1615_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1615.OnClick
        ' With a caption of GC, the call becomes HistoricalDataConstructor("", "GC", oneYearAgo,
        ' todaysDate, "Daily", "").
        HistoricalDataConstructor("", AdxRibbonButton1615.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1616_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1616.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1616.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub


    Private Sub AdxRibbonButton1617_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1617.OnClick
        ' Private scope means only AddinModule's own code can call this sub directly; otherwise it
        ' runs from the button click.
        HistoricalDataConstructor("", AdxRibbonButton1617.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1618_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1618.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1618.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1619_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1619.OnClick
        ' The range members are shared with every other history button, so this button's range
        ' cannot differ from theirs without passing different values here.
        HistoricalDataConstructor("", AdxRibbonButton1619.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1620_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1620.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1620.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1621_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1621.OnClick
        ' Nothing trims the caption, so a trailing space in it is sent as part of the symbol.
        HistoricalDataConstructor("", AdxRibbonButton1621.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1622_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1622.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1622.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1623_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1623.OnClick
        ' No Try here, so an exception from the call is not handled in this handler.
        HistoricalDataConstructor("", AdxRibbonButton1623.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1624_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1624.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1624.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1625_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1625.OnClick
        ' Edits to the literal arguments in this line affect only this one button.
        HistoricalDataConstructor("", AdxRibbonButton1625.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1626_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1626.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1626.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub


    Private Sub AdxRibbonButton1627_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1627.OnClick
        ' Same argument order as its neighbours; moving any argument would shift every value after
        ' it into a different parameter.
        HistoricalDataConstructor("", AdxRibbonButton1627.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1628_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1628.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1628.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1629_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1629.OnClick
        ' Caption case is preserved, so Cl and CL are sent as different strings.
        HistoricalDataConstructor("", AdxRibbonButton1629.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1630_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1630.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1630.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1631_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1631.OnClick
        ' The call is synchronous with the click, so the handler finishes only after the request
        ' call returns.
        HistoricalDataConstructor("", AdxRibbonButton1631.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1632_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1632.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1632.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1633_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1633.OnClick
        ' Two buttons carrying one caption send one symbol; the handlers do not detect this.
        HistoricalDataConstructor("", AdxRibbonButton1633.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1634_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1634.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1634.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1635_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1635.OnClick
        ' pressed goes unread; the request does not depend on it.
        HistoricalDataConstructor("", AdxRibbonButton1635.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1636_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1636.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1636.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub


    Private Sub AdxRibbonButton1637_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1637.OnClick
        ' Only the caption differs from the other history handlers; the two dates and the literals
        ' are the same in each.
        HistoricalDataConstructor("", AdxRibbonButton1637.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1638_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1638.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1638.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1639_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1639.OnClick
        ' If oneYearAgo were changed to some other start, this handler would pass the new value on
        ' its next click with no edit here.
        HistoricalDataConstructor("", AdxRibbonButton1639.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1640_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1640.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1640.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1641_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1641.OnClick
        ' As in all history handlers here, the empty strings fill the first and sixth slots.
        HistoricalDataConstructor("", AdxRibbonButton1641.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1642_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1642.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1642.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1643_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1643.OnClick
        ' A handler copied from this one must change the field name in three places, or its button
        ' will send this button's caption.
        HistoricalDataConstructor("", AdxRibbonButton1643.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1644_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1644.OnClick
        ' Last handler of the second history block; its caption alone sets its request apart.
        HistoricalDataConstructor("", AdxRibbonButton1644.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub


    ''' <summary>
    ''' Realtime quote button with the same contract as the first realtime group: the caption is the
    ''' symbol, and the other arguments are fixed.
    ''' </summary>
    Private Sub AdxRibbonButton1645_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1645.OnClick
        ' With a caption of ZB, this call becomes CopyRealtime("ZB", "", False, ""). The caption
        ' is read at click time, so a caption set at runtime takes effect on the next click.
        CopyRealtime(AdxRibbonButton1645.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Name, Handles target and Caption field all carry 1646 and must change together if the
    ''' handler is copied.
    ''' </summary>
    Private Sub AdxRibbonButton1646_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1646.OnClick
        ' No Try here, unlike the FuturesSpotPrice button below, so an exception from CopyRealtime
        ' is not caught in this handler.
        CopyRealtime(AdxRibbonButton1646.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Writes =FuturesSpotPrice("&lt;text&gt;") into the active cell. The symbol comes from
    ''' AdxRibbonEditBox1 rather than from a button caption, so the cell gets whatever the edit box
    ''' holds at click time.
    ''' </summary>
    Private Sub AdxRibbonButton1647_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean)
        ' Any exception here is swallowed and the click ends with no message. That covers the
        ' clipboard calls, the paste and reading the cell properties.
        Try
            ' Merged active cells are left alone. The whole body is skipped, and nothing is
            ' cleared or written.
            If Not ExcelApp.ActiveCell.MergeCells Then
                ' Excel refuses to change a single cell of an array formula. So the whole array
                ' the active cell belongs to is cleared before the paste, and every cell of that
                ' array loses its contents, not only the active one.
                If ExcelApp.ActiveCell.HasArray Then ExcelApp.ActiveCell.CurrentArray.Clear()
                ' The edit box text goes between the quotes exactly as typed. For example, CL
                ' gives =FuturesSpotPrice("CL"), and an empty box gives =FuturesSpotPrice("").
                ' Setting the text replaces whatever the user had on the clipboard.
                My.Computer.Clipboard.SetText("=FuturesSpotPrice(""" & AdxRibbonEditBox1.Text & """)")
                ' Pasting the text lets Excel parse it as a formula, as if it had been typed into
                ' the cell. This must run while the clipboard still holds the formula, before the
                ' Clear below.
                ExcelApp.ActiveCell.PasteSpecial(Excel.XlPasteType.xlPasteAll, Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone)
                ' Empties the clipboard so the formula text is not left behind for a later paste.
                ' The user's earlier clipboard contents are not restored. If the paste throws,
                ' this line is skipped and the formula text stays on the clipboard.
                My.Computer.Clipboard.Clear()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Realtime quote button. The caption is the symbol, as in every CopyRealtime handler in this
    ''' file.
    ''' </summary>
    Private Sub AdxRibbonButton1648_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1648.OnClick
        ' The caption is passed untrimmed and in its own case, so CL and "CL " are different
        ' requests.
        CopyRealtime(AdxRibbonButton1648.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' sender, control and pressed are not read; this body uses only its own field.
    ''' </summary>
    Private Sub AdxRibbonButton1649_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1649.OnClick
        ' A second click repeats the same call; nothing records an earlier request.
        CopyRealtime(AdxRibbonButton1649.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1650_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1650.OnClick
        CopyRealtime(AdxRibbonButton1650.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1651_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1651.OnClick
        ' Changing False or either empty string here changes this button's request only.
        CopyRealtime(AdxRibbonButton1651.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1652_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1652.OnClick
        CopyRealtime(AdxRibbonButton1652.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1653_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1653.OnClick
        ' Two buttons with one caption request the same symbol; nothing here prevents it.
        CopyRealtime(AdxRibbonButton1653.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1654_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1654.OnClick
        CopyRealtime(AdxRibbonButton1654.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1655_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1655.OnClick
        ' The call is made directly on the click, so the handler returns only after CopyRealtime
        ' does.
        CopyRealtime(AdxRibbonButton1655.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1656_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1656.OnClick
        CopyRealtime(AdxRibbonButton1656.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1657_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1657.OnClick
        ' pressed is ignored, so every click makes the same request.
        CopyRealtime(AdxRibbonButton1657.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1658_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1658.OnClick
        CopyRealtime(AdxRibbonButton1658.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1659_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1659.OnClick
        ' Renaming the field changes no data sent, but the Handles clause and this line must
        ' follow the new name.
        CopyRealtime(AdxRibbonButton1659.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1660_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1660.OnClick
        CopyRealtime(AdxRibbonButton1660.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1661_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1661.OnClick
        ' A blank caption still reaches CopyRealtime as "", with no check here.
        CopyRealtime(AdxRibbonButton1661.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1662_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1662.OnClick
        CopyRealtime(AdxRibbonButton1662.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1663_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1663.OnClick
        ' Same fixed arguments as each CopyRealtime call in this file: "", False and "".
        CopyRealtime(AdxRibbonButton1663.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1664_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1664.OnClick
        CopyRealtime(AdxRibbonButton1664.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1665_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1665.OnClick
        ' The caption comes first here, unlike the history handlers, where it is second.
        CopyRealtime(AdxRibbonButton1665.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1666_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1666.OnClick
        CopyRealtime(AdxRibbonButton1666.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1667_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1667.OnClick
        ' Being Private, this sub is called directly only from inside AddinModule; otherwise it
        ' runs from the click.
        CopyRealtime(AdxRibbonButton1667.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1668_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1668.OnClick
        CopyRealtime(AdxRibbonButton1668.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1669_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1669.OnClick
        ' With a caption of SI, this call becomes CopyRealtime("SI", "", False, "").
        CopyRealtime(AdxRibbonButton1669.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1670_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1670.OnClick
        CopyRealtime(AdxRibbonButton1670.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1671_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1671.OnClick
        ' Any change to the shared fixed arguments must be repeated in this handler as well as all
        ' the others, since each keeps its own copy.
        CopyRealtime(AdxRibbonButton1671.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1672_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1672.OnClick
        CopyRealtime(AdxRibbonButton1672.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1673_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1673.OnClick
        ' No exception handling here; a failure inside CopyRealtime is not caught by this handler.
        CopyRealtime(AdxRibbonButton1673.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1674_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1674.OnClick
        CopyRealtime(AdxRibbonButton1674.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1675_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1675.OnClick
        ' The number in the field name is never sent; only the caption decides the symbol.
        CopyRealtime(AdxRibbonButton1675.Caption, "", False, "")
    End Sub


    ''' <summary>
    ''' Handler for the last realtime button in this file. Its name, Handles target and Caption
    ''' field all carry 1676 and must stay in step.
    ''' </summary>
    Private Sub AdxRibbonButton1676_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1676.OnClick
        ' Like every realtime call here, the caption is read at the click and sent as it stands,
        ' followed by "", False and "".
        CopyRealtime(AdxRibbonButton1676.Caption, "", False, "")
    End Sub

End Class
