Imports AddinExpress.MSO
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Each handler is bound to its button by the Handles clause, not by its name. In VB, Handles
    ''' needs the button to be declared WithEvents. Removing the clause silently unwires the click.
    ''' </summary>
    Private Sub AdxRibbonButton514_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton514.OnClick
        ' The caption is read at the moment of the click, so relabelling the button changes what
        ' is requested with no code edit. A caption of ABC becomes
        ' HistoricalDataConstructor("ABC", "", oneYearAgo, todaysDate, "Daily", "").
        HistoricalDataConstructor(AdxRibbonButton514.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' None of these handlers reads sender, control or pressed. Each body names its own button, so
    ''' if a second button were added to this Handles clause, both clicks would send button 515's
    ''' caption.
    ''' </summary>
    Private Sub AdxRibbonButton515_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton515.OnClick
        ' The second argument stays empty. That is the slot the futures buttons fill with Close
        ' and the quarterly buttons fill with their caption, so daily buttons are told apart by
        ' the first slot alone.
        HistoricalDataConstructor(AdxRibbonButton515.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' No Try block surrounds the call. Any exception thrown inside HistoricalDataConstructor
    ''' leaves this handler unhandled and passes back to whatever raised the OnClick event.
    ''' </summary>
    Private Sub AdxRibbonButton516_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton516.OnClick
        ' The handler does not store oneYearAgo or todaysDate; it reads them on each click. Every
        ' daily, quarterly and futures button therefore uses whatever range those two hold at that
        ' moment.
        HistoricalDataConstructor(AdxRibbonButton516.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' From one handler to the next, only the button named in the Handles clause and in the Caption
    ''' read changes. Both must name the same button, or a click on one sends another's label.
    ''' </summary>
    Private Sub AdxRibbonButton517_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton517.OnClick
        ' An empty caption is passed through unchecked. It gives the same empty first argument
        ' that the futures buttons send on purpose alongside Close.
        HistoricalDataConstructor(AdxRibbonButton517.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' To add a daily button, copy one of these handlers and change both button references to the
    ''' new one. If only the Caption read is changed, two handlers stay on the old button and the
    ''' new button has none.
    ''' </summary>
    Private Sub AdxRibbonButton518_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton518.OnClick
        ' The sixth argument is empty, so no name=value adjustment pairs travel with a daily
        ' request. The futures handlers are the only ones here that put text in this slot.
        HistoricalDataConstructor(AdxRibbonButton518.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' The caption goes through in its stored case and with any spaces it holds. Nothing here trims
    ''' it or calls ToUpper, unlike the edit-box handler for button 539.
    ''' </summary>
    Private Sub AdxRibbonButton519_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton519.OnClick
        ' The handler returns only after HistoricalDataConstructor returns. Any long work done
        ' inside that call keeps this ribbon callback open until it completes.
        HistoricalDataConstructor(AdxRibbonButton519.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton520_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton520.OnClick
        ' "Daily" is a literal typed into each handler, not a shared constant. A misspelling in
        ' one handler would reach the callee as written and affect only that button.
        HistoricalDataConstructor(AdxRibbonButton520.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton521_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton521.OnClick
        ' The argument order is caption, empty text, start, end, frequency, adjustment. Swapping
        ' oneYearAgo and todaysDate here would hand the callee a range whose start follows its
        ' end.
        HistoricalDataConstructor(AdxRibbonButton521.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton522_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton522.OnClick
        ' Because the caption is the request, two buttons given the same caption would send
        ' identical calls. Nothing in these handlers detects duplicates.
        HistoricalDataConstructor(AdxRibbonButton522.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton523_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton523.OnClick
        ' Clicking the same button twice runs two separate calls with the same arguments. No flag
        ' records that a request for this caption has already been made.
        HistoricalDataConstructor(AdxRibbonButton523.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton524_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton524.OnClick
        ' The call stands alone as a statement, so any value it returns is discarded. Whatever the
        ' request produces must come from HistoricalDataConstructor itself, because the handler
        ' adds no further step.
        HistoricalDataConstructor(AdxRibbonButton524.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton525_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton525.OnClick
        HistoricalDataConstructor(AdxRibbonButton525.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton526_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton526.OnClick
        ' This handler and button 515's are identical except for the button they name. No shared
        ' routine holds the date range or frequency, so an edit to either must be made in each
        ' copy.
        HistoricalDataConstructor(AdxRibbonButton526.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton527_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton527.OnClick
        HistoricalDataConstructor(AdxRibbonButton527.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton528_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton528.OnClick
        ' A caption containing a quote or a comma is passed unchanged. Nothing escapes it, whereas
        ' the futures texts have their quotes escaped by hand.
        HistoricalDataConstructor(AdxRibbonButton528.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton529_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton529.OnClick
        HistoricalDataConstructor(AdxRibbonButton529.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton530_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton530.OnClick
        HistoricalDataConstructor(AdxRibbonButton530.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton531_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton531.OnClick
        HistoricalDataConstructor(AdxRibbonButton531.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton532_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton532.OnClick
        ' The call uses the same one-year window as button 514, read from the same two
        ' identifiers. The two buttons therefore always agree on the date range at any given
        ' click.
        HistoricalDataConstructor(AdxRibbonButton532.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton533_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton533.OnClick
        HistoricalDataConstructor(AdxRibbonButton533.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton534_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton534.OnClick
        ' Button 534 ends the first daily run: twenty-one handlers, 514 through 534, with no gaps
        ' in the numbering.
        HistoricalDataConstructor(AdxRibbonButton534.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Buttons 476 to 490 take exactly the same daily path as 514 to 534. They differ only in which
    ''' caption fills the first argument. A change to the daily call has to be repeated in both
    ''' runs.
    ''' </summary>
    Private Sub AdxRibbonButton476_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton476.OnClick
        ' For example, a caption of XYZ on button 476 sends HistoricalDataConstructor("XYZ", "",
        ' oneYearAgo, todaysDate, "Daily", ""). That is the same shape as any button in the 514
        ' run.
        HistoricalDataConstructor(AdxRibbonButton476.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton477_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton477.OnClick
        HistoricalDataConstructor(AdxRibbonButton477.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton478_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton478.OnClick
        HistoricalDataConstructor(AdxRibbonButton478.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton479_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton479.OnClick
        HistoricalDataConstructor(AdxRibbonButton479.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton480_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton480.OnClick
        HistoricalDataConstructor(AdxRibbonButton480.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton481_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton481.OnClick
        HistoricalDataConstructor(AdxRibbonButton481.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton482_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton482.OnClick
        ' A search for AdxRibbonButton482 finds both the binding and the caption read. Both must
        ' change together when the button is renamed.
        HistoricalDataConstructor(AdxRibbonButton482.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton483_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton483.OnClick
        HistoricalDataConstructor(AdxRibbonButton483.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton484_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton484.OnClick
        HistoricalDataConstructor(AdxRibbonButton484.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton485_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton485.OnClick
        HistoricalDataConstructor(AdxRibbonButton485.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton486_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton486.OnClick
        ' Both the Handles clause and the Caption read refer to the button field by name. Renaming
        ' the button in the designer without updating this handler therefore stops the project
        ' from compiling.
        HistoricalDataConstructor(AdxRibbonButton486.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton487_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton487.OnClick
        HistoricalDataConstructor(AdxRibbonButton487.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton488_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton488.OnClick
        HistoricalDataConstructor(AdxRibbonButton488.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton489_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton489.OnClick
        HistoricalDataConstructor(AdxRibbonButton489.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton490_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton490.OnClick
        ' Button 490 ends the second daily run: fifteen handlers, 476 through 490.
        HistoricalDataConstructor(AdxRibbonButton490.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' The continuous-futures buttons ignore their captions. The first argument stays empty, the
    ''' second is fixed to Close, and the adjustment text is the only difference between them. The
    ''' date range and Daily frequency match the daily price buttons.
    ''' </summary>
    Private Sub AdxRibbonButton144_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton144.OnClick
        ' Each doubled quote is the VB escape for one literal quote, so this string holds
        ' ,"AdjustmentFactor=Raw Prices","RollMethod=Last Trading Day". The leading comma means
        ' the text is built to follow an argument that is already there. Dropping the comma or any
        ' quote would run the two name=value arguments into their neighbours.
        Dim rawPricesDataAdjPara As String = ",""AdjustmentFactor=Raw Prices"",""RollMethod=Last Trading Day"""

        ' The caption is never read, so relabelling button 144 changes nothing sent. The call
        ' passes "", "Close", oneYearAgo, todaysDate and "Daily", then the raw-price text as its
        ' sixth argument.
        HistoricalDataConstructor("", "Close", oneYearAgo, todaysDate, "Daily", rawPricesDataAdjPara)
    End Sub

    ''' <summary>
    ''' Like the rest, this handler ignores pressed, so every click starts a new request with the
    ''' same six arguments.
    ''' </summary>
    Private Sub AdxRibbonButton146_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton146.OnClick
        ' Same layout as the raw-price text: a leading comma, then two quoted name=value pairs.
        ' Only the factor and roll-method words change. Keep the escaping identical when editing,
        ' or the appended arguments lose their boundaries.
        Dim forwardsPanamaAdjPara As String = ",""AdjustmentFactor=Forwards Panama"",""RollMethod=First Day of Month"""

        ' Compared with button 144's call, only the sixth argument differs. The first five stay
        ' identical across all the futures buttons.
        HistoricalDataConstructor("", "Close", oneYearAgo, todaysDate, "Daily", forwardsPanamaAdjPara)
    End Sub

    ''' <summary>
    ''' Each of the five futures handlers pairs one adjustment factor with one roll method, and no
    ''' two of the five send the same pair.
    ''' </summary>
    Private Sub AdxRibbonButton149_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton149.OnClick
        ' The factor and the roll method share one string, so changing this pairing touches only
        ' this handler. The other futures buttons keep their own combinations.
        Dim backwardsPanamaAdjPara As String = ",""AdjustmentFactor=Backwards Panama"",""RollMethod=Open Interest Switch"""

        ' A misspelled factor or roll-method word would still compile, because VB sees only a
        ' string. Nothing in this handler checks the words.
        HistoricalDataConstructor("", "Close", oneYearAgo, todaysDate, "Daily", backwardsPanamaAdjPara)
    End Sub

    Private Sub AdxRibbonButton150_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton150.OnClick
        ' This button shares its roll method with the raw-price button and uses a ratio factor.
        ' The string must keep the same comma-and-quote layout as the others.
        Dim backwardsRatioAdjPara As String = ",""AdjustmentFactor=Backwards Ratio"",""RollMethod=Last Trading Day"""

        ' This call and button 144's both send Last Trading Day, so any change to that roll-method
        ' wording must be made in both strings.
        HistoricalDataConstructor("", "Close", oneYearAgo, todaysDate, "Daily", backwardsRatioAdjPara)
    End Sub

    ''' <summary>
    ''' Calendar Weighted is paired with First Day of Month, the same roll method the Forwards
    ''' Panama button at 146 uses.
    ''' </summary>
    Private Sub AdxRibbonButton342_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton342.OnClick
        ' This is the last of the continuous-futures texts. It follows the same leading-comma,
        ' two-quoted-pair layout expected by every call that passes an adjustment string.
        Dim calendarWeightedAdjPara As String = ",""AdjustmentFactor=Calendar Weighted"",""RollMethod=First Day of Month"""

        ' Like the other four futures calls, this one fixes Daily frequency and the same window.
        ' Only the adjustment variable differs.
        HistoricalDataConstructor("", "Close", oneYearAgo, todaysDate, "Daily", calendarWeightedAdjPara)
    End Sub

    ''' <summary>
    ''' The real-time buttons pass their caption as the first argument, with an empty string, False
    ''' and an empty string for the rest. As with the other groups, the caption text itself is what
    ''' gets sent.
    ''' </summary>
    Private Sub AdxRibbonButton344_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton344.OnClick
        ' Real-time requests take no dates or frequency, so oneYearAgo and todaysDate play no part
        ' here. A caption of ABC yields CopyRealtime("ABC", "", False, "").
        CopyRealtime(AdxRibbonButton344.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' This handler matches button 344's except for the button it names. The three trailing
    ''' arguments are the same fixed values.
    ''' </summary>
    Private Sub AdxRibbonButton347_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton347.OnClick
        ' Every CopyRealtime call in these handlers uses the False literal, so no button here ever
        ' passes True in that position.
        CopyRealtime(AdxRibbonButton347.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' WebBrowser here resolves to a type with a WebBrowser1 member. That is not the Windows Forms
    ''' WebBrowser control, which has no such member. A new instance is created on every click, so
    ''' repeated clicks open separate windows rather than reusing one.
    ''' </summary>
    Private Sub AdxRibbonButton348_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton348.OnClick
        ' A fresh instance is built on each click, and the local variable is the only reference
        ' the handler keeps. Nothing here can later find or close the window it opens.
        Dim newBrowser As New WebBrowser

        ' Script errors are suppressed before Navigate so that errors raised by the portal's page
        ' scripts do not pop up dialogs while it loads. Setting the property after Navigate would
        ' leave the first load unsuppressed.
        newBrowser.WebBrowser1.ScriptErrorsSuppressed = True
        newBrowser.WebBrowser1.Navigate("http://www.eia.gov/opendata/excel/")
        ' Show is modeless and returns at once, so the ribbon callback finishes and Excel stays
        ' usable while the page is open. ShowDialog would block Excel until the window closed.
        newBrowser.Show()
    End Sub

    ''' <summary>
    ''' This repeats the steps of the previous portal button with a different address. Keep the
    ''' suppression ahead of Navigate here too.
    ''' </summary>
    Private Sub AdxRibbonButton349_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton349.OnClick
        ' This instance is separate from any window opened by button 348, so both can be open
        ' together, each on its own page.
        Dim newBrowser As New WebBrowser

        newBrowser.WebBrowser1.ScriptErrorsSuppressed = True
        ' The address is a fixed literal. No setting supplies it, so pointing this button at
        ' another page means editing this string.
        newBrowser.WebBrowser1.Navigate("https://research.stlouisfed.org/fred-addin/")
        newBrowser.Show()
    End Sub

    ''' <summary>
    ''' Button 350 belongs to the real-time group even though it sits between the portal buttons.
    ''' Its caption is again the first argument.
    ''' </summary>
    Private Sub AdxRibbonButton350_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton350.OnClick
        CopyRealtime(AdxRibbonButton350.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The _1 suffix on this name has no effect. The Handles clause alone ties it to
    ''' AdxRibbonButton366, so renaming the method is harmless as long as that clause stays.
    ''' </summary>
    Private Sub AdxRibbonButton366_OnClick_1(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton366.OnClick
        ' Only the caption read differs from the other real-time handlers; the call itself has the
        ' same four arguments.
        CopyRealtime(AdxRibbonButton366.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton461_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton461.OnClick
        CopyRealtime(AdxRibbonButton461.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The edit box read by button 539 plays no part here. Real-time calls take their text from a
    ''' caption only.
    ''' </summary>
    Private Sub AdxRibbonButton535_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton535.OnClick
        ' Button 535 follows the real-time pattern. Its caption is the only input that differs
        ' from its neighbours.
        CopyRealtime(AdxRibbonButton535.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Handlers 537 and 536 appear out of numeric order. Order within the class does not matter,
    ''' because each one is bound through its own Handles clause.
    ''' </summary>
    Private Sub AdxRibbonButton537_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton537.OnClick
        CopyRealtime(AdxRibbonButton537.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Button 536 sends the same four arguments as 537, with its own caption in the first slot.
    ''' </summary>
    Private Sub AdxRibbonButton536_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton536.OnClick
        CopyRealtime(AdxRibbonButton536.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' This handler reads no ribbon control and makes no request. MsgBoxStyle.OkOnly offers a
    ''' single button, so the returned choice carries nothing and is discarded.
    ''' </summary>
    Private Sub AdxRibbonButton538_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton538.OnClick
        ' MsgBox is modal, so Excel waits until the user presses OK. The text is the fixed product
        ' label followed by thisVersion's ToString form.
        MsgBox("MelmeTor Excel Add-In: v" & thisVersion.ToString, MsgBoxStyle.OkOnly, "ABOUT")
    End Sub

    ''' <summary>
    ''' Unlike the caption-driven buttons, this one reads whatever is typed in AdxRibbonEditBox1 at
    ''' the moment of the click. It calls createFunctionAndInputs with the fixed name MNChains
    ''' instead of HistoricalDataConstructor.
    ''' </summary>
    Private Sub AdxRibbonButton539_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton539.OnClick
        ' The appended text closes the ticker's quoted argument and opens the next one. For a box
        ' holding msft, the argument becomes MSFT","ListType=Similar Stocks. It forms two
        ' well-formed quoted arguments only if the template puts a quote on each side. An empty
        ' box is not checked, so a blank ticker goes through as ","ListType=Similar Stocks.
        createFunctionAndInputs("MNChains", AdxRibbonEditBox1.Text.ToUpper & """,""ListType=Similar Stocks")
    End Sub

    ''' <summary>
    ''' The quarterly buttons reverse the daily layout. The caption goes in the second argument, the
    ''' slot the futures buttons fill with Close, and the first stays empty. Moving a caption to the
    ''' other slot changes how the call treats it.
    ''' </summary>
    Private Sub AdxRibbonButton124_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton124.OnClick
        ' A caption of ABC here yields HistoricalDataConstructor("", "ABC", oneYearAgo,
        ' todaysDate, "Quarterly", ""). The window is the one the daily buttons use; only the
        ' frequency word changes.
        HistoricalDataConstructor("", AdxRibbonButton124.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' If this button's caption were empty, both of the first two arguments would be empty, a shape
    ''' that no other group here sends.
    ''' </summary>
    Private Sub AdxRibbonButton125_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton125.OnClick
        ' Across the quarterly handlers only the caption varies. The frequency is fixed to
        ' Quarterly in every one.
        HistoricalDataConstructor("", AdxRibbonButton125.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton126_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton126.OnClick
        HistoricalDataConstructor("", AdxRibbonButton126.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The quarterly handlers resume at 542 after the three at 124 to 126. The run that starts here
    ''' continues without gaps to 607.
    ''' </summary>
    Private Sub AdxRibbonButton542_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton542.OnClick
        HistoricalDataConstructor("", AdxRibbonButton542.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton543_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton543.OnClick
        ' The sixth argument stays empty, so quarterly requests carry no adjustment pairs. In this
        ' they match the daily buttons, not the futures ones.
        HistoricalDataConstructor("", AdxRibbonButton543.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton544_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton544.OnClick
        HistoricalDataConstructor("", AdxRibbonButton544.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton545_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton545.OnClick
        HistoricalDataConstructor("", AdxRibbonButton545.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton546_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton546.OnClick
        ' None of these handlers has a Try block, so an exception from this call leaves the
        ' handler unhandled.
        HistoricalDataConstructor("", AdxRibbonButton546.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton547_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton547.OnClick
        HistoricalDataConstructor("", AdxRibbonButton547.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton548_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton548.OnClick
        HistoricalDataConstructor("", AdxRibbonButton548.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton549_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton549.OnClick
        ' Each click makes exactly one call, with no loop or batching. Requesting several
        ' quarterly captions means clicking each button in turn.
        HistoricalDataConstructor("", AdxRibbonButton549.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton550_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton550.OnClick
        HistoricalDataConstructor("", AdxRibbonButton550.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton551_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton551.OnClick
        ' Quarterly data cannot get a different window from daily data while both read oneYearAgo
        ' and todaysDate.
        HistoricalDataConstructor("", AdxRibbonButton551.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton552_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton552.OnClick
        HistoricalDataConstructor("", AdxRibbonButton552.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton553_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton553.OnClick
        ' The caption keeps its case and spacing. Only button 539's edit-box text is upper-cased.
        HistoricalDataConstructor("", AdxRibbonButton553.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton554_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton554.OnClick
        HistoricalDataConstructor("", AdxRibbonButton554.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton555_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton555.OnClick
        ' Two quarterly buttons with the same caption would send identical calls, because nothing
        ' checks for duplicate captions.
        HistoricalDataConstructor("", AdxRibbonButton555.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton556_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton556.OnClick
        HistoricalDataConstructor("", AdxRibbonButton556.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton557_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton557.OnClick
        ' The handler neither waits on nor reads a result. Any return value is dropped because the
        ' call stands alone as a statement.
        HistoricalDataConstructor("", AdxRibbonButton557.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton558_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton558.OnClick
        HistoricalDataConstructor("", AdxRibbonButton558.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton559_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton559.OnClick
        ' AdxRibbonButton559 is named twice here. If this handler is copied for a new button and
        ' only the Handles clause is changed, the new button sends 559's caption.
        HistoricalDataConstructor("", AdxRibbonButton559.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton560_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton560.OnClick
        HistoricalDataConstructor("", AdxRibbonButton560.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton561_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton561.OnClick
        HistoricalDataConstructor("", AdxRibbonButton561.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton562_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton562.OnClick
        HistoricalDataConstructor("", AdxRibbonButton562.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton563_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton563.OnClick
        ' A caption of DEF on button 563 gives HistoricalDataConstructor("", "DEF", oneYearAgo,
        ' todaysDate, "Quarterly", ""). Moving it into the first slot would give the daily shape
        ' with a quarterly frequency.
        HistoricalDataConstructor("", AdxRibbonButton563.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton564_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton564.OnClick
        HistoricalDataConstructor("", AdxRibbonButton564.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton565_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton565.OnClick
        ' "Quarterly" is a per-handler literal, so changing the word means editing all sixty-nine
        ' quarterly calls.
        HistoricalDataConstructor("", AdxRibbonButton565.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton566_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton566.OnClick
        HistoricalDataConstructor("", AdxRibbonButton566.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton567_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton567.OnClick
        ' The handler reads its own button's Caption property, not the control argument. The
        ' control argument's identity is never checked.
        HistoricalDataConstructor("", AdxRibbonButton567.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton568_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton568.OnClick
        HistoricalDataConstructor("", AdxRibbonButton568.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton569_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton569.OnClick
        HistoricalDataConstructor("", AdxRibbonButton569.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton570_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton570.OnClick
        HistoricalDataConstructor("", AdxRibbonButton570.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton571_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton571.OnClick
        ' The request runs before the handler returns, so a slow call here holds the ribbon
        ' callback open.
        HistoricalDataConstructor("", AdxRibbonButton571.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton572_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton572.OnClick
        HistoricalDataConstructor("", AdxRibbonButton572.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton573_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton573.OnClick
        ' These handlers keep no state of their own. The only inputs they share are oneYearAgo and
        ' todaysDate.
        HistoricalDataConstructor("", AdxRibbonButton573.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton574_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton574.OnClick
        HistoricalDataConstructor("", AdxRibbonButton574.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton575_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton575.OnClick
        HistoricalDataConstructor("", AdxRibbonButton575.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton576_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton576.OnClick
        HistoricalDataConstructor("", AdxRibbonButton576.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton577_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton577.OnClick
        HistoricalDataConstructor("", AdxRibbonButton577.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton578_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton578.OnClick
        HistoricalDataConstructor("", AdxRibbonButton578.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton579_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton579.OnClick
        ' Nothing in the handler records the last request. The next click on any button starts
        ' from the same fixed arguments.
        HistoricalDataConstructor("", AdxRibbonButton579.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton580_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton580.OnClick
        HistoricalDataConstructor("", AdxRibbonButton580.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton581_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton581.OnClick
        HistoricalDataConstructor("", AdxRibbonButton581.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton582_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton582.OnClick
        HistoricalDataConstructor("", AdxRibbonButton582.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton583_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton583.OnClick
        HistoricalDataConstructor("", AdxRibbonButton583.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton584_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton584.OnClick
        HistoricalDataConstructor("", AdxRibbonButton584.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton585_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton585.OnClick
        ' The frequency, dates and empty sixth argument here match button 124's call exactly; only
        ' the caption differs.
        HistoricalDataConstructor("", AdxRibbonButton585.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton586_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton586.OnClick
        HistoricalDataConstructor("", AdxRibbonButton586.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton587_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton587.OnClick
        HistoricalDataConstructor("", AdxRibbonButton587.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton588_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton588.OnClick
        HistoricalDataConstructor("", AdxRibbonButton588.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton589_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton589.OnClick
        HistoricalDataConstructor("", AdxRibbonButton589.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton590_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton590.OnClick
        HistoricalDataConstructor("", AdxRibbonButton590.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton591_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton591.OnClick
        HistoricalDataConstructor("", AdxRibbonButton591.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton592_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton592.OnClick
        HistoricalDataConstructor("", AdxRibbonButton592.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton593_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton593.OnClick
        HistoricalDataConstructor("", AdxRibbonButton593.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton594_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton594.OnClick
        ' To add a quarterly button, copy this handler and change both references to the new
        ' button. The literals stay as they are.
        HistoricalDataConstructor("", AdxRibbonButton594.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton595_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton595.OnClick
        HistoricalDataConstructor("", AdxRibbonButton595.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton596_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton596.OnClick
        HistoricalDataConstructor("", AdxRibbonButton596.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton597_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton597.OnClick
        HistoricalDataConstructor("", AdxRibbonButton597.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton598_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton598.OnClick
        HistoricalDataConstructor("", AdxRibbonButton598.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton599_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton599.OnClick
        HistoricalDataConstructor("", AdxRibbonButton599.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton600_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton600.OnClick
        HistoricalDataConstructor("", AdxRibbonButton600.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton601_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton601.OnClick
        HistoricalDataConstructor("", AdxRibbonButton601.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton602_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton602.OnClick
        HistoricalDataConstructor("", AdxRibbonButton602.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton603_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton603.OnClick
        HistoricalDataConstructor("", AdxRibbonButton603.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton604_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton604.OnClick
        HistoricalDataConstructor("", AdxRibbonButton604.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton605_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton605.OnClick
        HistoricalDataConstructor("", AdxRibbonButton605.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton606_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton606.OnClick
        HistoricalDataConstructor("", AdxRibbonButton606.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton607_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton607.OnClick
        HistoricalDataConstructor("", AdxRibbonButton607.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

End Class
