Imports AddinExpress.MSO
Imports Microsoft.Office.Interop.Excel

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule


    ''' <summary>
    ''' Every handler in this class follows one pattern. The indicator name is the button's Caption
    ''' and the country is a string literal. The date range and the "Yearly" frequency are the same
    ''' for every button. Editing a caption in the ribbon designer therefore changes which series is
    ''' requested, with no code change.
    ''' </summary>
    Private Sub AdxRibbonButton722_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton722.OnClick
        ' The Caption is read when the click happens, not copied at startup. A caption changed
        ' while the add-in runs is what gets sent.
        HistoricalDataConstructor(AdxRibbonButton722.Caption, "Canada", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' This button shares its country, dates and frequency with the one above. Only its Caption
    ''' tells the two requests apart, so two buttons with the same caption load the same series.
    ''' </summary>
    Private Sub AdxRibbonButton723_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton723.OnClick
        ' The click's whole effect is this one call. There is no Try block, so any exception
        ' thrown by HistoricalDataConstructor travels out of the OnClick handler unchanged.
        ' Nothing here retries the request or reports a failure to the user.
        HistoricalDataConstructor(AdxRibbonButton723.Caption, "Canada", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The China buttons start here and run through button 737. They differ only in the Caption
    ''' passed.
    ''' </summary>
    Private Sub AdxRibbonButton724_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton724.OnClick
        ' The sender, control and pressed arguments go unused. The handler reads its own button
        ' field, so each sub stays bound to exactly one button.
        HistoricalDataConstructor(AdxRibbonButton724.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Buttons 724 to 737 make fourteen China handlers. The France, Germany, India, Japan, United
    ''' Kingdom and United States runs that follow hold fourteen each as well. A new China button
    ''' needs its own sub, because no handler here loops over a range of buttons.
    ''' </summary>
    Private Sub AdxRibbonButton725_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton725.OnClick
        ' The call breaks after the comma that follows fiveYearsAgo. Visual Basic treats a line
        ' ending in a comma as an implicit continuation, so the two physical lines form one
        ' statement and need no underscore.
        HistoricalDataConstructor(AdxRibbonButton725.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton726_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton726.OnClick
        ' Worked example: if button 726 carried the caption Exports, a click would send Exports,
        ' China, the value of fiveYearsAgo, the value of todaysDate, Yearly and an empty string,
        ' in that order. The same click on button 725 differs only in that first argument.
        HistoricalDataConstructor(AdxRibbonButton726.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' None of sender, control or pressed is read, so Visual Basic would also bind this Handles
    ''' clause to a sub with an empty parameter list. A list that keeps only some of the three would
    ''' not match the event and would not compile.
    ''' </summary>
    Private Sub AdxRibbonButton727_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton727.OnClick
        HistoricalDataConstructor(AdxRibbonButton727.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton728_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton728.OnClick
        ' All six arguments are positional. Swapping the Caption and the country literal still
        ' compiles, since both are strings, and so does swapping the two date members if their
        ' types allow it. The order written here is therefore the only thing telling the callee
        ' which value is which.
        HistoricalDataConstructor(AdxRibbonButton728.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton729_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton729.OnClick
        ' No trimming, case folding or validation touches the Caption before it is sent. A caption
        ' with a trailing space or different letter case reaches HistoricalDataConstructor exactly
        ' as the ribbon holds it.
        HistoricalDataConstructor(AdxRibbonButton729.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton730_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton730.OnClick
        ' Adding a second button to this Handles list would make both buttons send
        ' AdxRibbonButton730's caption. The text comes from that named field, not from sender or
        ' control.
        HistoricalDataConstructor(AdxRibbonButton730.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton731_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton731.OnClick
        ' The country literal is compiled into the handler. Moving this button into another
        ' country group in the ribbon designer changes nothing about the request until the literal
        ' on this line is edited too.
        HistoricalDataConstructor(AdxRibbonButton731.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton732_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton732.OnClick
        ' Clicks are neither queued nor merged here. Two quick clicks on this button raise two
        ' OnClick events and make two separate calls with identical arguments.
        HistoricalDataConstructor(AdxRibbonButton732.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton733_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton733.OnClick
        ' Because pressed is ignored, a toggle-style control bound to this sub would send the same
        ' request whether it is being pressed or released.
        HistoricalDataConstructor(AdxRibbonButton733.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton734_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton734.OnClick
        ' The Handles clause compiles only while AdxRibbonButton734 is a WithEvents field of this
        ' class. If that field is removed, this sub fails to build until it is deleted or pointed
        ' at another button.
        HistoricalDataConstructor(AdxRibbonButton734.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton735_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton735.OnClick
        ' The handlers are Private, yet the events still reach them. Handles attaches each sub to
        ' its field's event whenever the WithEvents field is assigned, so no public entry point is
        ' involved.
        HistoricalDataConstructor(AdxRibbonButton735.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton736_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton736.OnClick
        ' Buttons 736 and 737 end the China run. The next handler switches the literal to France,
        ' and every other argument keeps its form.
        HistoricalDataConstructor(AdxRibbonButton736.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton737_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton737.OnClick
        HistoricalDataConstructor(AdxRibbonButton737.Caption, "China", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The France buttons start here and run through button 751. Renumbering or moving a button
    ''' must keep its Handles clause and the Caption reference on the same button, or the caption of
    ''' one button would be sent with another button's click.
    ''' </summary>
    Private Sub AdxRibbonButton738_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton738.OnClick
        ' France is passed as one plain word. The literal is the only place the country is named,
        ' so the France group relies on fourteen copies of this same string staying identical.
        HistoricalDataConstructor(AdxRibbonButton738.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton739_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton739.OnClick
        ' An empty Caption is passed through unchecked as well. The handler has no branch that
        ' skips the call, so every click reaches HistoricalDataConstructor whatever the caption
        ' holds.
        HistoricalDataConstructor(AdxRibbonButton739.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton740_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton740.OnClick
        HistoricalDataConstructor(AdxRibbonButton740.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton741_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton741.OnClick
        ' fiveYearsAgo and todaysDate are read at the moment of each click, not when the sub is
        ' wired. Whatever values those members hold at that instant are the ones sent.
        HistoricalDataConstructor(AdxRibbonButton741.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton742_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton742.OnClick
        ' The frequency literal Yearly is typed out in every handler instead of being held in one
        ' member. Changing the frequency for all buttons means editing each call, and a search for
        ' the exact text finds them all, including button 55.
        HistoricalDataConstructor(AdxRibbonButton742.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton743_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton743.OnClick
        HistoricalDataConstructor(AdxRibbonButton743.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton744_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton744.OnClick
        ' The last argument is the same empty literal in every handler. The callee never sees a
        ' button-specific value in that position.
        HistoricalDataConstructor(AdxRibbonButton744.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton745_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton745.OnClick
        HistoricalDataConstructor(AdxRibbonButton745.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton746_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton746.OnClick
        ' Trace for a click on button 746 whose caption reads Inflation: the call receives
        ' Inflation, France, fiveYearsAgo, todaysDate, Yearly and an empty string. No other state
        ' in this handler is read or changed.
        HistoricalDataConstructor(AdxRibbonButton746.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton747_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton747.OnClick
        HistoricalDataConstructor(AdxRibbonButton747.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton748_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton748.OnClick
        ' HistoricalDataConstructor is called as a statement. If it returns anything, the click
        ' path does not use it.
        HistoricalDataConstructor(AdxRibbonButton748.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton749_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton749.OnClick
        HistoricalDataConstructor(AdxRibbonButton749.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton750_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton750.OnClick
        HistoricalDataConstructor(AdxRibbonButton750.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton751_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton751.OnClick
        ' Button 751 closes the France run. Handler 752 switches the literal to Germany and keeps
        ' the same two date members and frequency.
        HistoricalDataConstructor(AdxRibbonButton751.Caption, "France", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The Germany buttons start here and run through button 765.
    ''' </summary>
    Private Sub AdxRibbonButton752_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton752.OnClick
        ' fiveYearsAgo and todaysDate are class members shared by every handler. Changing either
        ' one moves the window for all buttons at once.
        HistoricalDataConstructor(AdxRibbonButton752.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton753_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton753.OnClick
        ' Germany's fourteen handlers, 752 to 765, differ from the France ones only in this
        ' literal and their button numbers. A global replace of France with Germany would merge
        ' the two groups into identical requests.
        HistoricalDataConstructor(AdxRibbonButton753.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton754_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton754.OnClick
        HistoricalDataConstructor(AdxRibbonButton754.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton755_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton755.OnClick
        ' Each button number appears in exactly one Handles clause in this class. If a number were
        ' duplicated, both subs would run on one click and issue two requests, possibly for two
        ' countries.
        HistoricalDataConstructor(AdxRibbonButton755.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton756_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton756.OnClick
        HistoricalDataConstructor(AdxRibbonButton756.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton757_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton757.OnClick
        ' The request carries no identifier for the button itself, only its caption and its
        ' country. Two buttons in different country groups with the same caption send requests
        ' that differ only in the second argument.
        HistoricalDataConstructor(AdxRibbonButton757.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton758_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton758.OnClick
        HistoricalDataConstructor(AdxRibbonButton758.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton759_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton759.OnClick
        HistoricalDataConstructor(AdxRibbonButton759.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton760_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton760.OnClick
        HistoricalDataConstructor(AdxRibbonButton760.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton761_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton761.OnClick
        ' The two date arguments sit on either side of the line break. Inserting a new argument
        ' between them would shift every later position and change what the callee reads as its
        ' fourth and fifth values.
        HistoricalDataConstructor(AdxRibbonButton761.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton762_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton762.OnClick
        HistoricalDataConstructor(AdxRibbonButton762.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton763_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton763.OnClick
        HistoricalDataConstructor(AdxRibbonButton763.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton764_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton764.OnClick
        HistoricalDataConstructor(AdxRibbonButton764.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton765_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton765.OnClick
        ' Button 765 is the last Germany handler. From here the literal becomes India for buttons
        ' 766 to 779.
        HistoricalDataConstructor(AdxRibbonButton765.Caption, "Germany", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The India buttons start here and run through button 779.
    ''' </summary>
    Private Sub AdxRibbonButton766_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton766.OnClick
        ' India's first handler opens a run that repeats the six-argument call verbatim, apart
        ' from the button number and the country text. The pattern holds for all fourteen India
        ' subs below.
        HistoricalDataConstructor(AdxRibbonButton766.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton767_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton767.OnClick
        HistoricalDataConstructor(AdxRibbonButton767.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton768_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton768.OnClick
        ' Example: with the caption Population on button 768, one click sends Population and
        ' India, then the two date members, Yearly and an empty string. Clicking button 767 with
        ' that same caption would send an identical request.
        HistoricalDataConstructor(AdxRibbonButton768.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton769_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton769.OnClick
        HistoricalDataConstructor(AdxRibbonButton769.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton770_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton770.OnClick
        ' No comparison, lookup or spelling check of the country text happens in this handler.
        ' India is passed on exactly as typed here.
        HistoricalDataConstructor(AdxRibbonButton770.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton771_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton771.OnClick
        HistoricalDataConstructor(AdxRibbonButton771.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton772_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton772.OnClick
        HistoricalDataConstructor(AdxRibbonButton772.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton773_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton773.OnClick
        HistoricalDataConstructor(AdxRibbonButton773.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton774_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton774.OnClick
        ' Since the handler never reads control, nothing about which ribbon or window raised the
        ' click reaches the request. Only the Caption and the fixed literals do.
        HistoricalDataConstructor(AdxRibbonButton774.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton775_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton775.OnClick
        HistoricalDataConstructor(AdxRibbonButton775.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton776_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton776.OnClick
        HistoricalDataConstructor(AdxRibbonButton776.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton777_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton777.OnClick
        HistoricalDataConstructor(AdxRibbonButton777.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton778_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton778.OnClick
        HistoricalDataConstructor(AdxRibbonButton778.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton779_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton779.OnClick
        ' Button 779 ends the India run. The literal changes to Japan at handler 780.
        HistoricalDataConstructor(AdxRibbonButton779.Caption, "India", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The Japan buttons start here and run through button 793.
    ''' </summary>
    Private Sub AdxRibbonButton780_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton780.OnClick
        ' Japan's fourteen handlers run from 780 to 793 and pass the literal exactly as Japan. As
        ' in every group, the dates come from class members rather than from anything chosen on
        ' the ribbon.
        HistoricalDataConstructor(AdxRibbonButton780.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton781_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton781.OnClick
        HistoricalDataConstructor(AdxRibbonButton781.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton782_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton782.OnClick
        HistoricalDataConstructor(AdxRibbonButton782.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton783_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton783.OnClick
        HistoricalDataConstructor(AdxRibbonButton783.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton784_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton784.OnClick
        ' Deleting a whole Japan handler removes only that button's behaviour. The other thirteen
        ' keep working, because no handler calls another or shares local state with it.
        HistoricalDataConstructor(AdxRibbonButton784.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton785_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton785.OnClick
        HistoricalDataConstructor(AdxRibbonButton785.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton786_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton786.OnClick
        HistoricalDataConstructor(AdxRibbonButton786.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton787_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton787.OnClick
        HistoricalDataConstructor(AdxRibbonButton787.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton788_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton788.OnClick
        ' Each handler depends only on its own button field and the two date members, so handlers
        ' can be reordered within the class without changing which request a click sends.
        HistoricalDataConstructor(AdxRibbonButton788.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton789_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton789.OnClick
        HistoricalDataConstructor(AdxRibbonButton789.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton790_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton790.OnClick
        HistoricalDataConstructor(AdxRibbonButton790.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton791_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton791.OnClick
        HistoricalDataConstructor(AdxRibbonButton791.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton792_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton792.OnClick
        HistoricalDataConstructor(AdxRibbonButton792.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton793_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton793.OnClick
        HistoricalDataConstructor(AdxRibbonButton793.Caption, "Japan", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The United Kingdom buttons start here and run through button 807. The country is passed as
    ''' the full two-word name.
    ''' </summary>
    Private Sub AdxRibbonButton794_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton794.OnClick
        ' The space inside United Kingdom is part of the literal, so the request carries the two
        ' words with one space between them. Every handler for this country uses the full name and
        ' none uses an abbreviation.
        HistoricalDataConstructor(AdxRibbonButton794.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton795_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton795.OnClick
        HistoricalDataConstructor(AdxRibbonButton795.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton796_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton796.OnClick
        HistoricalDataConstructor(AdxRibbonButton796.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton797_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton797.OnClick
        HistoricalDataConstructor(AdxRibbonButton797.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton798_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton798.OnClick
        ' Worked example: a click on button 798 whose caption reads Exports sends Exports, United
        ' Kingdom, fiveYearsAgo, todaysDate, Yearly and an empty string. Button 808 with the same
        ' caption would send United States in second place instead.
        HistoricalDataConstructor(AdxRibbonButton798.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton799_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton799.OnClick
        HistoricalDataConstructor(AdxRibbonButton799.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton800_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton800.OnClick
        HistoricalDataConstructor(AdxRibbonButton800.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton801_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton801.OnClick
        HistoricalDataConstructor(AdxRibbonButton801.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton802_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton802.OnClick
        HistoricalDataConstructor(AdxRibbonButton802.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton803_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton803.OnClick
        HistoricalDataConstructor(AdxRibbonButton803.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton804_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton804.OnClick
        HistoricalDataConstructor(AdxRibbonButton804.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton805_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton805.OnClick
        HistoricalDataConstructor(AdxRibbonButton805.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton806_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton806.OnClick
        HistoricalDataConstructor(AdxRibbonButton806.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton807_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton807.OnClick
        HistoricalDataConstructor(AdxRibbonButton807.Caption, "United Kingdom", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The United States buttons start here and run through button 821. The country is passed as
    ''' the full two-word name.
    ''' </summary>
    Private Sub AdxRibbonButton808_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton808.OnClick
        ' Two spellings of one country are in play. Fourteen handlers, 808 to 821, send United
        ' States, while four handlers send USA, so a change made to one spelling does not reach
        ' the other.
        HistoricalDataConstructor(AdxRibbonButton808.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton809_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton809.OnClick
        HistoricalDataConstructor(AdxRibbonButton809.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton810_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton810.OnClick
        HistoricalDataConstructor(AdxRibbonButton810.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton811_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton811.OnClick
        HistoricalDataConstructor(AdxRibbonButton811.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton812_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton812.OnClick
        ' As with United Kingdom, the space inside United States is sent as written. Nothing here
        ' shortens the name or maps it to a code.
        HistoricalDataConstructor(AdxRibbonButton812.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton813_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton813.OnClick
        HistoricalDataConstructor(AdxRibbonButton813.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton814_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton814.OnClick
        HistoricalDataConstructor(AdxRibbonButton814.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton815_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton815.OnClick
        HistoricalDataConstructor(AdxRibbonButton815.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton816_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton816.OnClick
        HistoricalDataConstructor(AdxRibbonButton816.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton817_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton817.OnClick
        HistoricalDataConstructor(AdxRibbonButton817.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton818_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton818.OnClick
        HistoricalDataConstructor(AdxRibbonButton818.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton819_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton819.OnClick
        HistoricalDataConstructor(AdxRibbonButton819.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton820_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton820.OnClick
        HistoricalDataConstructor(AdxRibbonButton820.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton821_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton821.OnClick
        ' Button 821 ends the last fourteen-button run. The handlers below belong to smaller
        ' groups whose button numbers are not in country order.
        HistoricalDataConstructor(AdxRibbonButton821.Caption, "United States", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Button 55 sits apart from the numbered country runs. It is the only handler in this class
    ''' that pairs the USA literal with threeMonthsAgo.
    ''' </summary>
    Private Sub AdxRibbonButton55_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton55.OnClick
        ' Its third argument is threeMonthsAgo, the one place any handler here departs from
        ' fiveYearsAgo. The frequency stays Yearly, so this button asks for a Yearly series over
        ' the window from threeMonthsAgo to todaysDate.
        HistoricalDataConstructor(AdxRibbonButton55.Caption, "USA", threeMonthsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Buttons 395, 396 and 398 pass "USA" as the country string. It is passed exactly as written,
    ''' so anything keyed on the country text sees it as a separate value from "United States".
    ''' </summary>
    Private Sub AdxRibbonButton395_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton395.OnClick
        ' Counting button 55, four handlers pass USA: 55, 395, 396 and 398. Only 55 pairs it with
        ' threeMonthsAgo; the other three use fiveYearsAgo.
        HistoricalDataConstructor(AdxRibbonButton395.Caption, "USA", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton396_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton396.OnClick
        HistoricalDataConstructor(AdxRibbonButton396.Caption, "USA", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton398_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton398.OnClick
        HistoricalDataConstructor(AdxRibbonButton398.Caption, "USA", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The Australia buttons span 352, 356, 357, 399 and 400. The numbers are not contiguous, so
    ''' the Handles clause, not the sub's position, ties each handler to its button.
    ''' </summary>
    Private Sub AdxRibbonButton352_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton352.OnClick
        ' Australia has five handlers, 352, 356, 357, 399 and 400. All pass the identical country
        ' literal and the fiveYearsAgo to todaysDate window.
        HistoricalDataConstructor(AdxRibbonButton352.Caption, "Australia", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton356_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton356.OnClick
        HistoricalDataConstructor(AdxRibbonButton356.Caption, "Australia", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton357_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton357.OnClick
        HistoricalDataConstructor(AdxRibbonButton357.Caption, "Australia", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton399_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton399.OnClick
        HistoricalDataConstructor(AdxRibbonButton399.Caption, "Australia", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton400_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton400.OnClick
        HistoricalDataConstructor(AdxRibbonButton400.Caption, "Australia", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' The Brazil buttons span 401 and 407 to 410. Each passes the same fixed range and frequency
    ''' as every other button.
    ''' </summary>
    Private Sub AdxRibbonButton401_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton401.OnClick
        ' Brazil likewise has five handlers, 401 and 407 to 410. Each one differs from the others
        ' only in the button whose Caption it reads.
        HistoricalDataConstructor(AdxRibbonButton401.Caption, "Brazil", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton407_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton407.OnClick
        HistoricalDataConstructor(AdxRibbonButton407.Caption, "Brazil", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton408_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton408.OnClick
        HistoricalDataConstructor(AdxRibbonButton408.Caption, "Brazil", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton409_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton409.OnClick
        HistoricalDataConstructor(AdxRibbonButton409.Caption, "Brazil", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton410_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton410.OnClick
        HistoricalDataConstructor(AdxRibbonButton410.Caption, "Brazil", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' These Canada buttons (355, 402, 411 and 412) sit apart from buttons 722 and 723, which also
    ''' pass "Canada". Any change to how Canada is requested has to be made in both places.
    ''' </summary>
    Private Sub AdxRibbonButton355_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton355.OnClick
        ' As everywhere else, the fourth and fifth arguments stay todaysDate and "Yearly". Only
        ' the Caption and the country literal vary between handlers.
        HistoricalDataConstructor(AdxRibbonButton355.Caption, "Canada", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Canada appears in six handlers: 722, 723, 355, 402, 411 and 412. All six pass identical
    ''' arguments apart from the Caption.
    ''' </summary>
    Private Sub AdxRibbonButton402_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton402.OnClick
        HistoricalDataConstructor(AdxRibbonButton402.Caption, "Canada", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton411_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton411.OnClick
        HistoricalDataConstructor(AdxRibbonButton411.Caption, "Canada", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton412_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton412.OnClick
        ' Button 412 is the last handler. Every handler in this class ends its call with the same
        ' pair of trailing literals, Yearly and an empty string, and that includes button 55.
        HistoricalDataConstructor(AdxRibbonButton412.Caption, "Canada", fiveYearsAgo,
        todaysDate, "Yearly", "")
    End Sub

End Class
