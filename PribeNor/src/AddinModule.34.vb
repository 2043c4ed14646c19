Option Strict Off
Option Explicit On

Imports Microsoft.Office.Core
Imports System
Imports System.Windows.Forms
Imports AddinExpress.MSO
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule


    '*************
    '** Country **
    '*************

    Private Sub AdxRibbonButton413_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton413.OnClick
        ' Every handler in this file follows one pattern: it passes its own button's Caption as
        ' the item, then a group label, then the span from fiveYearsAgo to todaysDate, the
        ' "Yearly" step and an empty last argument. Only the Caption and the group label change
        ' from one button to the next.
        HistoricalDataConstructor(AdxRibbonButton413.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The Handles clause is what ties this Sub to the button's OnClick event. It needs a
    ''' WithEvents field of that exact name, so renaming or removing the button in the designer
    ''' stops this line from compiling until the clause is changed to match.
    ''' </summary>
    Private Sub AdxRibbonButton414_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton414.OnClick
        ' The Caption is read when the click happens, not copied at startup. If the ribbon text of
        ' the button is edited, in the designer or at run time, the item that gets requested
        ' changes with it.
        HistoricalDataConstructor(AdxRibbonButton414.Caption, "China", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Each handler names its button twice, once in the Handles clause and once in the Caption
    ''' reference. When copying a handler, change both. If they disagree, a click on one button
    ''' requests the item shown on another button.
    ''' </summary>
    Private Sub AdxRibbonButton416_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton416.OnClick
        ' Button 416 is one of five buttons that pass the China label, with 414, 415, 417 and 419.
        ' The Canada label above is passed by button 413 alone. Blocks differ in size, and nothing
        ' in the code ties a block to a fixed number of buttons.
        HistoricalDataConstructor(AdxRibbonButton416.Caption, "China", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Button numbers come from the designer and carry no order. Here 415 follows 416, and the
    ''' group label, not the number, is what places a button in a block.
    ''' </summary>
    Private Sub AdxRibbonButton415_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton415.OnClick
        ' No check or Trim is applied to the Caption before the call. Leading or trailing spaces,
        ' or an empty caption, reach the callee exactly as the ribbon holds them. A caption typed
        ' with a stray space therefore produces a different item string from the same text without
        ' it.
        HistoricalDataConstructor(AdxRibbonButton415.Caption, "China", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' sender, control and pressed are never read. The handler gets its item from the Caption field
    ''' of its own button, so it does not depend on which object raised the event.
    ''' </summary>
    Private Sub AdxRibbonButton417_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton417.OnClick
        ' If two buttons in one block show the same caption, their clicks make identical calls.
        ' Two China buttons with the same text would each pass that text, China, the same two
        ' dates, Yearly and an empty string. The callee then has no way to tell which button was
        ' pressed.
        HistoricalDataConstructor(AdxRibbonButton417.Caption, "China", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Each handler is Private, so no other class can call it by name. The OnClick event, wired
    ''' through the Handles clause, is the only route into it from this code.
    ''' </summary>
    Private Sub AdxRibbonButton419_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton419.OnClick
        ' Within the China block, every argument except the Caption is the same. Moving a button
        ' to another block means editing only the label literal in its handler. The two dates, the
        ' step and the last argument stay as they are.
        HistoricalDataConstructor(AdxRibbonButton419.Caption, "China", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Handler order in the file has no effect at run time. Each Sub is bound to its event only by
    ''' its Handles clause, so handlers can be reordered or regrouped without changing which button
    ''' leads to which call.
    ''' </summary>
    Private Sub AdxRibbonButton421_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton421.OnClick
        ' "Yearly" asks for one value per year, so the five-year span gives about five points per
        ' item. The same span at a daily trading step would be roughly 5 × 252, or about 1,260
        ' rows.
        HistoricalDataConstructor(AdxRibbonButton421.Caption, "France", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' France is passed by five buttons: 421, 424, 427, 428 and 430. Gaps in those numbers do not
    ''' matter to the code, because each handler names its own button.
    ''' </summary>
    Private Sub AdxRibbonButton424_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton424.OnClick
        ' The start argument comes before the end argument. Swapping fiveYearsAgo and todaysDate
        ' would hand the callee a reversed range.
        HistoricalDataConstructor(AdxRibbonButton424.Caption, "France", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Option Explicit On means fiveYearsAgo and todaysDate compile only if they are declared where
    ''' this class can see them. A misspelt name is a build error here. It does not silently become
    ''' a new variable holding Nothing.
    ''' </summary>
    Private Sub AdxRibbonButton427_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton427.OnClick
        HistoricalDataConstructor(AdxRibbonButton427.Caption, "France", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Option Strict Off lets the compiler insert narrowing conversions for these arguments without
    ''' an explicit cast. If a parameter of the callee has a different type from the value passed, a
    ''' conversion that cannot succeed fails when the button is clicked, not when the project is
    ''' built.
    ''' </summary>
    Private Sub AdxRibbonButton428_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton428.OnClick
        HistoricalDataConstructor(AdxRibbonButton428.Caption, "France", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' fiveYearsAgo and todaysDate are evaluated when this call runs. The values they hold at the
    ''' moment of the click define the span sent to the callee. If they are not reassigned during a
    ''' long session, every click keeps sending the span they held when they were last set.
    ''' </summary>
    Private Sub AdxRibbonButton430_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton430.OnClick
        HistoricalDataConstructor(AdxRibbonButton430.Caption, "France", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton431_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton431.OnClick
        ' The group label is passed exactly as written, including case. "Germany" and "germany"
        ' would reach the callee as different values.
        HistoricalDataConstructor(AdxRibbonButton431.Caption, "Germany", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Germany is passed by 431, 432, 433, 434 and 436. The only thing that marks the end of one
    ''' block and the start of the next is where the label literal changes, here from France after
    ''' 430 to Germany at 431.
    ''' </summary>
    Private Sub AdxRibbonButton432_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton432.OnClick
        HistoricalDataConstructor(AdxRibbonButton432.Caption, "Germany", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton433_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton433.OnClick
        HistoricalDataConstructor(AdxRibbonButton433.Caption, "Germany", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton434_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton434.OnClick
        HistoricalDataConstructor(AdxRibbonButton434.Caption, "Germany", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' When a new button object is assigned to a WithEvents field, Visual Basic detaches this
    ''' handler from the old object and attaches it to the new one. The handler therefore follows
    ''' whatever the field holds at the time, and its Caption read uses that same object.
    ''' </summary>
    Private Sub AdxRibbonButton436_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton436.OnClick
        HistoricalDataConstructor(AdxRibbonButton436.Caption, "Germany", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' India is passed by 438, 439, 442, 443 and 444. Each of these handlers reads its Caption from
    ''' the same field that its Handles clause names.
    ''' </summary>
    Private Sub AdxRibbonButton438_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton438.OnClick
        HistoricalDataConstructor(AdxRibbonButton438.Caption, "India", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The call is made as a statement, so any value HistoricalDataConstructor might return is
    ''' discarded. Nothing in this file keeps a result or shows an outcome once the call returns.
    ''' </summary>
    Private Sub AdxRibbonButton439_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton439.OnClick
        HistoricalDataConstructor(AdxRibbonButton439.Caption, "India", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The second argument is a literal in each handler, not a shared constant. Renaming the India
    ''' label therefore means changing it in all five handlers of the block.
    ''' </summary>
    Private Sub AdxRibbonButton442_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton442.OnClick
        HistoricalDataConstructor(AdxRibbonButton442.Caption, "India", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton443_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton443.OnClick
        HistoricalDataConstructor(AdxRibbonButton443.Caption, "India", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton444_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton444.OnClick
        HistoricalDataConstructor(AdxRibbonButton444.Caption, "India", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Japan is passed by 445 through 449, a block with no gaps in its numbers.
    ''' </summary>
    Private Sub AdxRibbonButton445_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton445.OnClick
        ' The call runs directly inside the click event. Excel waits for it to return before
        ' taking further ribbon or sheet input, unless the callee hands the work off.
        HistoricalDataConstructor(AdxRibbonButton445.Caption, "Japan", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton446_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton446.OnClick
        HistoricalDataConstructor(AdxRibbonButton446.Caption, "Japan", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton447_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton447.OnClick
        HistoricalDataConstructor(AdxRibbonButton447.Caption, "Japan", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton448_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton448.OnClick
        HistoricalDataConstructor(AdxRibbonButton448.Caption, "Japan", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton449_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton449.OnClick
        HistoricalDataConstructor(AdxRibbonButton449.Caption, "Japan", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' United Kingdom is passed by 450 through 454, also with no gaps in its numbers.
    ''' </summary>
    Private Sub AdxRibbonButton450_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton450.OnClick
        ' "United Kingdom" contains a space and is passed as one string. Spell it the same way in
        ' every button of this block.
        HistoricalDataConstructor(AdxRibbonButton450.Caption, "United Kingdom", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton451_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton451.OnClick
        HistoricalDataConstructor(AdxRibbonButton451.Caption, "United Kingdom", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton452_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton452.OnClick
        HistoricalDataConstructor(AdxRibbonButton452.Caption, "United Kingdom", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton453_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton453.OnClick
        HistoricalDataConstructor(AdxRibbonButton453.Caption, "United Kingdom", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The item string and the group label are independent literals, and neither is derived from
    ''' the other. Button 454 sends its own caption with United Kingdom, and editing only its
    ''' caption leaves the label as United Kingdom.
    ''' </summary>
    Private Sub AdxRibbonButton454_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton454.OnClick
        HistoricalDataConstructor(AdxRibbonButton454.Caption, "United Kingdom", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton455_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton455.OnClick
        ' Any exception thrown by the call is not caught here. It leaves this handler and goes
        ' back to the Add-in Express event dispatch.
        HistoricalDataConstructor(AdxRibbonButton455.Caption, "United States", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' United States is passed by 455 through 459. It is the last block that uses a full country
    ''' name before the button numbers jump to 880.
    ''' </summary>
    Private Sub AdxRibbonButton456_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton456.OnClick
        HistoricalDataConstructor(AdxRibbonButton456.Caption, "United States", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton457_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton457.OnClick
        HistoricalDataConstructor(AdxRibbonButton457.Caption, "United States", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton458_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton458.OnClick
        ' Nothing in these handlers blocks a second click while a load is running, or stops the
        ' same item from being requested twice. Each click makes one full call.
        HistoricalDataConstructor(AdxRibbonButton458.Caption, "United States", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Changing the requested period or step for every button means editing each handler. Every
    ''' call writes out fiveYearsAgo, todaysDate, "Yearly" and the empty last argument itself,
    ''' instead of taking them from one shared place.
    ''' </summary>
    Private Sub AdxRibbonButton459_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton459.OnClick
        HistoricalDataConstructor(AdxRibbonButton459.Caption, "United States", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' This block passes "USA" rather than "United States" as used above. The strings differ, so
    ''' the callee receives different labels for the two blocks. Keep each block's own spelling when
    ''' adding buttons to it.
    ''' </summary>
    Private Sub AdxRibbonButton880_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton880.OnClick
        ' USA is passed by four buttons, 880 through 883, one fewer than the United States block.
        ' A text search for either literal finds only its own block.
        HistoricalDataConstructor(AdxRibbonButton880.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton881_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton881.OnClick
        HistoricalDataConstructor(AdxRibbonButton881.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton882_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton882.OnClick
        HistoricalDataConstructor(AdxRibbonButton882.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton883_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton883.OnClick
        ' The Country header above spans everything down to the AMEX header, including this USA
        ' block and the first empty-label run. The header is a reading aid only and marks no
        ' boundary in the code.
        HistoricalDataConstructor(AdxRibbonButton883.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton884_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton884.OnClick
        ' From here on the group label is an empty string instead of a name. All other arguments
        ' match the labelled calls above, so the Caption is the only value that tells these
        ' buttons apart.
        HistoricalDataConstructor(AdxRibbonButton884.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The first empty-label run covers 884 through 891, eight handlers, and continues from 893.
    ''' </summary>
    Private Sub AdxRibbonButton885_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton885.OnClick
        HistoricalDataConstructor(AdxRibbonButton885.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton886_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton886.OnClick

        ' The blank lines in some handler bodies have no effect. Every body is a single call.
        HistoricalDataConstructor(AdxRibbonButton886.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")


    End Sub
    Private Sub AdxRibbonButton887_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton887.OnClick
        HistoricalDataConstructor(AdxRibbonButton887.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton888_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton888.OnClick
        HistoricalDataConstructor(AdxRibbonButton888.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton889_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton889.OnClick
        HistoricalDataConstructor(AdxRibbonButton889.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton890_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton890.OnClick
        HistoricalDataConstructor(AdxRibbonButton890.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton891_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton891.OnClick
        HistoricalDataConstructor(AdxRibbonButton891.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' From 893 to 947 the button numbers run without a gap: fifty-five handlers in a row, each
    ''' passing the empty label.
    ''' </summary>
    Private Sub AdxRibbonButton893_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton893.OnClick
        HistoricalDataConstructor(AdxRibbonButton893.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton894_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton894.OnClick
        HistoricalDataConstructor(AdxRibbonButton894.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton895_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton895.OnClick
        HistoricalDataConstructor(AdxRibbonButton895.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton896_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton896.OnClick
        HistoricalDataConstructor(AdxRibbonButton896.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton897_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton897.OnClick
        HistoricalDataConstructor(AdxRibbonButton897.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton898_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton898.OnClick
        HistoricalDataConstructor(AdxRibbonButton898.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton899_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton899.OnClick
        HistoricalDataConstructor(AdxRibbonButton899.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    ''' <summary>
    ''' Blank lines between handlers split the empty-label run into stretches of four to eleven
    ''' handlers. The calls in every stretch have the same shape, so the split has no meaning in the
    ''' code.
    ''' </summary>
    Private Sub AdxRibbonButton900_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton900.OnClick
        HistoricalDataConstructor(AdxRibbonButton900.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton901_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton901.OnClick
        HistoricalDataConstructor(AdxRibbonButton901.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton902_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton902.OnClick
        HistoricalDataConstructor(AdxRibbonButton902.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton903_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton903.OnClick
        HistoricalDataConstructor(AdxRibbonButton903.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton904_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton904.OnClick
        HistoricalDataConstructor(AdxRibbonButton904.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton905_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton905.OnClick
        HistoricalDataConstructor(AdxRibbonButton905.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    ''' <summary>
    ''' Because the label is empty throughout this run, a wrong caption on one of these buttons has
    ''' no second value to be checked against. The request simply names a different item.
    ''' </summary>
    Private Sub AdxRibbonButton906_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton906.OnClick
        HistoricalDataConstructor(AdxRibbonButton906.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton907_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton907.OnClick
        HistoricalDataConstructor(AdxRibbonButton907.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton908_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton908.OnClick
        HistoricalDataConstructor(AdxRibbonButton908.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton909_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton909.OnClick
        HistoricalDataConstructor(AdxRibbonButton909.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton910_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton910.OnClick
        HistoricalDataConstructor(AdxRibbonButton910.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    ''' <summary>
    ''' Searching for the text "", fiveYearsAgo finds exactly the empty-label calls. A labelled call
    ''' has its label literal just before fiveYearsAgo, not an empty one, so it does not match.
    ''' </summary>
    Private Sub AdxRibbonButton911_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton911.OnClick
        HistoricalDataConstructor(AdxRibbonButton911.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton912_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton912.OnClick
        HistoricalDataConstructor(AdxRibbonButton912.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton913_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton913.OnClick
        HistoricalDataConstructor(AdxRibbonButton913.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton914_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton914.OnClick
        HistoricalDataConstructor(AdxRibbonButton914.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    Private Sub AdxRibbonButton915_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton915.OnClick
        HistoricalDataConstructor(AdxRibbonButton915.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton916_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton916.OnClick
        HistoricalDataConstructor(AdxRibbonButton916.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton917_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton917.OnClick
        HistoricalDataConstructor(AdxRibbonButton917.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton918_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton918.OnClick
        HistoricalDataConstructor(AdxRibbonButton918.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton919_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton919.OnClick
        HistoricalDataConstructor(AdxRibbonButton919.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    ''' <summary>
    ''' A handler in this run becomes a labelled one by putting a label literal in place of the
    ''' empty second argument. No other argument needs to change.
    ''' </summary>
    Private Sub AdxRibbonButton920_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton920.OnClick
        HistoricalDataConstructor(AdxRibbonButton920.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton921_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton921.OnClick
        HistoricalDataConstructor(AdxRibbonButton921.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton922_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton922.OnClick
        HistoricalDataConstructor(AdxRibbonButton922.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton923_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton923.OnClick
        HistoricalDataConstructor(AdxRibbonButton923.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton924_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton924.OnClick
        HistoricalDataConstructor(AdxRibbonButton924.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton925_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton925.OnClick
        HistoricalDataConstructor(AdxRibbonButton925.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    Private Sub AdxRibbonButton926_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton926.OnClick
        HistoricalDataConstructor(AdxRibbonButton926.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton927_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton927.OnClick
        HistoricalDataConstructor(AdxRibbonButton927.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton928_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton928.OnClick
        HistoricalDataConstructor(AdxRibbonButton928.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton929_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton929.OnClick
        HistoricalDataConstructor(AdxRibbonButton929.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton930_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton930.OnClick
        HistoricalDataConstructor(AdxRibbonButton930.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    ''' <summary>
    ''' Each call passes one Caption, so one click requests one item. Loading every item in this run
    ''' means clicking each button in turn, and each click is a separate call.
    ''' </summary>
    Private Sub AdxRibbonButton931_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton931.OnClick
        HistoricalDataConstructor(AdxRibbonButton931.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton932_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton932.OnClick
        HistoricalDataConstructor(AdxRibbonButton932.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton933_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton933.OnClick
        HistoricalDataConstructor(AdxRibbonButton933.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton934_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton934.OnClick
        HistoricalDataConstructor(AdxRibbonButton934.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton935_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton935.OnClick
        HistoricalDataConstructor(AdxRibbonButton935.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton936_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton936.OnClick
        HistoricalDataConstructor(AdxRibbonButton936.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    ''' <summary>
    ''' 937 through 947 is the longest stretch, with eleven handlers. It closes the first
    ''' empty-label run just before the AMEX header.
    ''' </summary>
    Private Sub AdxRibbonButton937_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton937.OnClick
        HistoricalDataConstructor(AdxRibbonButton937.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton938_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton938.OnClick
        HistoricalDataConstructor(AdxRibbonButton938.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton939_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton939.OnClick
        HistoricalDataConstructor(AdxRibbonButton939.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton940_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton940.OnClick
        HistoricalDataConstructor(AdxRibbonButton940.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton941_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton941.OnClick
        HistoricalDataConstructor(AdxRibbonButton941.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton942_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton942.OnClick
        HistoricalDataConstructor(AdxRibbonButton942.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton943_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton943.OnClick
        HistoricalDataConstructor(AdxRibbonButton943.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton944_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton944.OnClick
        HistoricalDataConstructor(AdxRibbonButton944.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton945_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton945.OnClick
        HistoricalDataConstructor(AdxRibbonButton945.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton946_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton946.OnClick
        HistoricalDataConstructor(AdxRibbonButton946.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub
    Private Sub AdxRibbonButton947_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton947.OnClick
        HistoricalDataConstructor(AdxRibbonButton947.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")

    End Sub

    '*******************************
    '**** Торговая площадка AMEX****
    '*******************************

    Private Sub AdxRibbonButton948_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton948.OnClick
        ' The section header marks the AMEX block. It runs from button 948 through 955, and each
        ' button in it passes the label "AMEX".
        HistoricalDataConstructor(AdxRibbonButton948.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' AMEX is the only label in this file that sits under its own section header rather than under
    ''' Country. Like every other label, it is still just a string literal passed to the callee.
    ''' </summary>
    Private Sub AdxRibbonButton949_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton949.OnClick
        HistoricalDataConstructor(AdxRibbonButton949.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton950_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton950.OnClick
        HistoricalDataConstructor(AdxRibbonButton950.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton951_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton951.OnClick
        HistoricalDataConstructor(AdxRibbonButton951.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The handler does the same thing whether the label names a country or, as here, something
    ''' else. The label goes in as the second argument, unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton952_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton952.OnClick
        HistoricalDataConstructor(AdxRibbonButton952.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton953_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton953.OnClick
        HistoricalDataConstructor(AdxRibbonButton953.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton954_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton954.OnClick
        HistoricalDataConstructor(AdxRibbonButton954.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton955_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton955.OnClick
        HistoricalDataConstructor(AdxRibbonButton955.Caption, "AMEX", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton956_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton956.OnClick
        ' After the AMEX block, button 956 and the rest go back to an empty group label. The
        ' "AMEX" label does not carry over from the buttons above.
        HistoricalDataConstructor(AdxRibbonButton956.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' 956 through 963 form the last run in the class: eight handlers with no gaps, all passing an
    ''' empty label.
    ''' </summary>
    Private Sub AdxRibbonButton957_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton957.OnClick
        HistoricalDataConstructor(AdxRibbonButton957.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton958_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton958.OnClick
        HistoricalDataConstructor(AdxRibbonButton958.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton959_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton959.OnClick
        HistoricalDataConstructor(AdxRibbonButton959.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton960_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton960.OnClick
        HistoricalDataConstructor(AdxRibbonButton960.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' These calls match the 884 to 947 run argument for argument. Only their position after the
    ''' AMEX block separates them in the file.
    ''' </summary>
    Private Sub AdxRibbonButton961_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton961.OnClick
        HistoricalDataConstructor(AdxRibbonButton961.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton962_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton962.OnClick
        HistoricalDataConstructor(AdxRibbonButton962.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' 963 is the last handler in the class. A button added after it needs its own Sub, with the
    ''' Handles clause and the Caption reference both naming that button. Its label literal must
    ''' match the block it joins.
    ''' </summary>
    Private Sub AdxRibbonButton963_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton963.OnClick
        HistoricalDataConstructor(AdxRibbonButton963.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

End Class
