Imports System.ComponentModel
Imports AddinExpress.MSO
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region "AddinExpress MSO Designer generated code"

    ''' <summary>
    ''' Every handler in this region follows one pattern: the click requests quarterly history for
    ''' the item named on the button's Caption. The item name is never stored anywhere else, so the
    ''' Caption is the single source of what gets fetched.
    ''' </summary>
    Private Sub AdxRibbonButton608_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton608.OnClick
        ' The Caption is read when the click happens, not when the add-in loads. If a caption is
        ' changed in the designer or at run time, the next click requests the new text. Two
        ' buttons with the same caption request the same item.
        HistoricalDataConstructor("", AdxRibbonButton608.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above. Only the button referenced in Handles and in the Caption
    ''' read differs, and the two must name the same button.
    ''' </summary>
    Private Sub AdxRibbonButton609_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton609.OnClick
        ' The click handler finishes only when HistoricalDataConstructor returns, because the call
        ' is made directly rather than queued.
        HistoricalDataConstructor("", AdxRibbonButton609.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton610. A Caption read from another button would make
    ''' clicks on 610 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton610_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton610.OnClick
        HistoricalDataConstructor("", AdxRibbonButton610.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton611 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton611_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton611.OnClick
        HistoricalDataConstructor("", AdxRibbonButton611.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton612 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton612_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton612.OnClick
        HistoricalDataConstructor("", AdxRibbonButton612.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton613 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton613_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton613.OnClick
        HistoricalDataConstructor("", AdxRibbonButton613.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton614 requests.
    ''' </summary>
    Private Sub AdxRibbonButton614_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton614.OnClick
        HistoricalDataConstructor("", AdxRibbonButton614.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton615 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton615_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton615.OnClick
        HistoricalDataConstructor("", AdxRibbonButton615.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton616.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton616_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton616.OnClick
        HistoricalDataConstructor("", AdxRibbonButton616.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton617 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton617_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton617.OnClick
        HistoricalDataConstructor("", AdxRibbonButton617.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton618 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton618_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton618.OnClick
        HistoricalDataConstructor("", AdxRibbonButton618.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton619 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton619_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton619.OnClick
        HistoricalDataConstructor("", AdxRibbonButton619.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton620's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton620_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton620.OnClick
        HistoricalDataConstructor("", AdxRibbonButton620.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton621. A Caption read from another button would make
    ''' clicks on 621 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton621_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton621.OnClick
        HistoricalDataConstructor("", AdxRibbonButton621.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton622 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton622_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton622.OnClick
        HistoricalDataConstructor("", AdxRibbonButton622.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton623 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton623_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton623.OnClick
        HistoricalDataConstructor("", AdxRibbonButton623.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton624 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton624_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton624.OnClick
        HistoricalDataConstructor("", AdxRibbonButton624.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton625 requests.
    ''' </summary>
    Private Sub AdxRibbonButton625_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton625.OnClick
        HistoricalDataConstructor("", AdxRibbonButton625.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton626 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton626_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton626.OnClick
        HistoricalDataConstructor("", AdxRibbonButton626.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton627.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton627_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton627.OnClick
        HistoricalDataConstructor("", AdxRibbonButton627.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton628 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton628_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton628.OnClick
        HistoricalDataConstructor("", AdxRibbonButton628.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton629 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton629_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton629.OnClick
        HistoricalDataConstructor("", AdxRibbonButton629.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton630 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton630_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton630.OnClick
        HistoricalDataConstructor("", AdxRibbonButton630.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton631's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton631_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton631.OnClick
        HistoricalDataConstructor("", AdxRibbonButton631.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton632. A Caption read from another button would make
    ''' clicks on 632 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton632_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton632.OnClick
        HistoricalDataConstructor("", AdxRibbonButton632.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton633 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton633_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton633.OnClick
        HistoricalDataConstructor("", AdxRibbonButton633.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton634 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton634_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton634.OnClick
        HistoricalDataConstructor("", AdxRibbonButton634.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton635 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton635_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton635.OnClick
        HistoricalDataConstructor("", AdxRibbonButton635.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton636 requests.
    ''' </summary>
    Private Sub AdxRibbonButton636_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton636.OnClick
        HistoricalDataConstructor("", AdxRibbonButton636.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton637 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton637_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton637.OnClick
        HistoricalDataConstructor("", AdxRibbonButton637.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton638.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton638_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton638.OnClick
        HistoricalDataConstructor("", AdxRibbonButton638.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton639 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton639_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton639.OnClick
        HistoricalDataConstructor("", AdxRibbonButton639.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton640 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton640_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton640.OnClick
        HistoricalDataConstructor("", AdxRibbonButton640.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton641 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton641_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton641.OnClick
        HistoricalDataConstructor("", AdxRibbonButton641.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton642's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton642_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton642.OnClick
        HistoricalDataConstructor("", AdxRibbonButton642.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton643. A Caption read from another button would make
    ''' clicks on 643 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton643_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton643.OnClick
        HistoricalDataConstructor("", AdxRibbonButton643.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton644 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton644_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton644.OnClick
        HistoricalDataConstructor("", AdxRibbonButton644.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton645 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton645_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton645.OnClick
        HistoricalDataConstructor("", AdxRibbonButton645.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton646 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton646_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton646.OnClick
        HistoricalDataConstructor("", AdxRibbonButton646.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton647 requests.
    ''' </summary>
    Private Sub AdxRibbonButton647_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton647.OnClick
        HistoricalDataConstructor("", AdxRibbonButton647.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton648 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton648_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton648.OnClick
        HistoricalDataConstructor("", AdxRibbonButton648.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton649.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton649_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton649.OnClick
        HistoricalDataConstructor("", AdxRibbonButton649.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton650 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton650_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton650.OnClick
        HistoricalDataConstructor("", AdxRibbonButton650.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton651 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton651_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton651.OnClick
        HistoricalDataConstructor("", AdxRibbonButton651.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton652 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton652_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton652.OnClick
        HistoricalDataConstructor("", AdxRibbonButton652.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton653's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton653_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton653.OnClick
        HistoricalDataConstructor("", AdxRibbonButton653.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton654. A Caption read from another button would make
    ''' clicks on 654 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton654_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton654.OnClick
        HistoricalDataConstructor("", AdxRibbonButton654.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton655 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton655_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton655.OnClick
        HistoricalDataConstructor("", AdxRibbonButton655.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton656 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton656_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton656.OnClick
        HistoricalDataConstructor("", AdxRibbonButton656.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton657 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton657_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton657.OnClick
        HistoricalDataConstructor("", AdxRibbonButton657.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton658 requests.
    ''' </summary>
    Private Sub AdxRibbonButton658_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton658.OnClick
        HistoricalDataConstructor("", AdxRibbonButton658.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton659 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton659_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton659.OnClick
        HistoricalDataConstructor("", AdxRibbonButton659.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton660.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton660_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton660.OnClick
        HistoricalDataConstructor("", AdxRibbonButton660.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton661 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton661_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton661.OnClick
        HistoricalDataConstructor("", AdxRibbonButton661.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton662 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton662_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton662.OnClick
        HistoricalDataConstructor("", AdxRibbonButton662.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton663 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton663_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton663.OnClick
        HistoricalDataConstructor("", AdxRibbonButton663.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton664's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton664_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton664.OnClick
        HistoricalDataConstructor("", AdxRibbonButton664.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton665. A Caption read from another button would make
    ''' clicks on 665 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton665_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton665.OnClick
        HistoricalDataConstructor("", AdxRibbonButton665.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton666 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton666_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton666.OnClick
        HistoricalDataConstructor("", AdxRibbonButton666.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton667 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton667_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton667.OnClick
        HistoricalDataConstructor("", AdxRibbonButton667.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton668 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton668_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton668.OnClick
        HistoricalDataConstructor("", AdxRibbonButton668.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton669 requests.
    ''' </summary>
    Private Sub AdxRibbonButton669_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton669.OnClick
        HistoricalDataConstructor("", AdxRibbonButton669.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton670 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton670_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton670.OnClick
        HistoricalDataConstructor("", AdxRibbonButton670.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton671.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton671_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton671.OnClick
        HistoricalDataConstructor("", AdxRibbonButton671.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton672 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton672_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton672.OnClick
        HistoricalDataConstructor("", AdxRibbonButton672.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton673 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton673_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton673.OnClick
        HistoricalDataConstructor("", AdxRibbonButton673.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton674 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton674_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton674.OnClick
        HistoricalDataConstructor("", AdxRibbonButton674.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton675's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton675_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton675.OnClick
        HistoricalDataConstructor("", AdxRibbonButton675.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton676. A Caption read from another button would make
    ''' clicks on 676 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton676_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton676.OnClick
        HistoricalDataConstructor("", AdxRibbonButton676.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton677 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton677_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton677.OnClick
        HistoricalDataConstructor("", AdxRibbonButton677.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton678 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton678_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton678.OnClick
        HistoricalDataConstructor("", AdxRibbonButton678.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton679 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton679_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton679.OnClick
        HistoricalDataConstructor("", AdxRibbonButton679.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton680 requests.
    ''' </summary>
    Private Sub AdxRibbonButton680_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton680.OnClick
        HistoricalDataConstructor("", AdxRibbonButton680.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton681 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton681_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton681.OnClick
        HistoricalDataConstructor("", AdxRibbonButton681.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton682.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton682_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton682.OnClick
        HistoricalDataConstructor("", AdxRibbonButton682.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton683 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton683_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton683.OnClick
        HistoricalDataConstructor("", AdxRibbonButton683.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton684 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton684_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton684.OnClick
        HistoricalDataConstructor("", AdxRibbonButton684.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The numbering jumps from 684 to 839. The numbers come from the button field names and carry
    ''' no order or range meaning. Nothing here relies on the buttons being consecutive.
    ''' </summary>
    Private Sub AdxRibbonButton839_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton839.OnClick
        ' As with the other handlers, the requested item follows this button's Caption, and the
        ' period is always quarterly between oneYearAgo and todaysDate.
        HistoricalDataConstructor("", AdxRibbonButton839.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton840 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton840_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton840.OnClick
        ' This is the same call as button 839's with only the Caption source changed, so 839 and
        ' 840 fetch the same item whenever their Captions match.
        HistoricalDataConstructor("", AdxRibbonButton840.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton841's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton841_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton841.OnClick
        HistoricalDataConstructor("", AdxRibbonButton841.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton842. A Caption read from another button would make
    ''' clicks on 842 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton842_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton842.OnClick
        HistoricalDataConstructor("", AdxRibbonButton842.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton843 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton843_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton843.OnClick
        HistoricalDataConstructor("", AdxRibbonButton843.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton844 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton844_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton844.OnClick
        HistoricalDataConstructor("", AdxRibbonButton844.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton845 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton845_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton845.OnClick
        HistoricalDataConstructor("", AdxRibbonButton845.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton846 requests.
    ''' </summary>
    Private Sub AdxRibbonButton846_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton846.OnClick
        HistoricalDataConstructor("", AdxRibbonButton846.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton847 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton847_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton847.OnClick
        HistoricalDataConstructor("", AdxRibbonButton847.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton848.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton848_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton848.OnClick
        HistoricalDataConstructor("", AdxRibbonButton848.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton849 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton849_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton849.OnClick
        HistoricalDataConstructor("", AdxRibbonButton849.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton850 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton850_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton850.OnClick
        HistoricalDataConstructor("", AdxRibbonButton850.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton851 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton851_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton851.OnClick
        HistoricalDataConstructor("", AdxRibbonButton851.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton852's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton852_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton852.OnClick
        HistoricalDataConstructor("", AdxRibbonButton852.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton853. A Caption read from another button would make
    ''' clicks on 853 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton853_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton853.OnClick
        HistoricalDataConstructor("", AdxRibbonButton853.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton854 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton854_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton854.OnClick
        HistoricalDataConstructor("", AdxRibbonButton854.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton855 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton855_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton855.OnClick
        HistoricalDataConstructor("", AdxRibbonButton855.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton856 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton856_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton856.OnClick
        HistoricalDataConstructor("", AdxRibbonButton856.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton857 requests.
    ''' </summary>
    Private Sub AdxRibbonButton857_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton857.OnClick
        HistoricalDataConstructor("", AdxRibbonButton857.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton858 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton858_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton858.OnClick
        HistoricalDataConstructor("", AdxRibbonButton858.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton859.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton859_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton859.OnClick
        HistoricalDataConstructor("", AdxRibbonButton859.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton860 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton860_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton860.OnClick
        HistoricalDataConstructor("", AdxRibbonButton860.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton861 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton861_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton861.OnClick
        HistoricalDataConstructor("", AdxRibbonButton861.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton862 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton862_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton862.OnClick
        HistoricalDataConstructor("", AdxRibbonButton862.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton863's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton863_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton863.OnClick
        HistoricalDataConstructor("", AdxRibbonButton863.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton864. A Caption read from another button would make
    ''' clicks on 864 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton864_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton864.OnClick
        HistoricalDataConstructor("", AdxRibbonButton864.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton865 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton865_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton865.OnClick
        HistoricalDataConstructor("", AdxRibbonButton865.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton866 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton866_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton866.OnClick
        HistoricalDataConstructor("", AdxRibbonButton866.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton867 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton867_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton867.OnClick
        HistoricalDataConstructor("", AdxRibbonButton867.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton868 requests.
    ''' </summary>
    Private Sub AdxRibbonButton868_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton868.OnClick
        HistoricalDataConstructor("", AdxRibbonButton868.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton869 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton869_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton869.OnClick
        HistoricalDataConstructor("", AdxRibbonButton869.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Only this method handles AdxRibbonButton870.OnClick. A second handler for it would also run,
    ''' sending each click's request twice.
    ''' </summary>
    Private Sub AdxRibbonButton870_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton870.OnClick
        HistoricalDataConstructor("", AdxRibbonButton870.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This Handles clause compiles only while AdxRibbonButton871 is declared WithEvents in this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton871_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton871.OnClick
        HistoricalDataConstructor("", AdxRibbonButton871.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The Sub's name carries no wiring. Renaming AdxRibbonButton872 means updating both the
    ''' Handles target and the Caption read.
    ''' </summary>
    Private Sub AdxRibbonButton872_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton872.OnClick
        HistoricalDataConstructor("", AdxRibbonButton872.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' A Caption of "ABC" on AdxRibbonButton873 yields exactly the request any other button
    ''' captioned "ABC" would make.
    ''' </summary>
    Private Sub AdxRibbonButton873_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton873.OnClick
        HistoricalDataConstructor("", AdxRibbonButton873.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' The first and sixth arguments match every other handler, so AdxRibbonButton874's Caption is
    ''' its only per-button input.
    ''' </summary>
    Private Sub AdxRibbonButton874_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton874.OnClick
        HistoricalDataConstructor("", AdxRibbonButton874.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Handles binds this only to AdxRibbonButton875. A Caption read from another button would make
    ''' clicks on 875 fetch that button's item.
    ''' </summary>
    Private Sub AdxRibbonButton875_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton875.OnClick
        HistoricalDataConstructor("", AdxRibbonButton875.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' No check guards the Caption, so an empty or stray Caption on AdxRibbonButton876 reaches
    ''' HistoricalDataConstructor unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton876_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton876.OnClick
        HistoricalDataConstructor("", AdxRibbonButton876.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are read when AdxRibbonButton877 is clicked, so each click uses
    ''' the values they hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton877_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton877.OnClick
        HistoricalDataConstructor("", AdxRibbonButton877.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Arguments are positional. Swapping oneYearAgo and todaysDate for AdxRibbonButton878 would
    ''' pass the range ends in reverse order.
    ''' </summary>
    Private Sub AdxRibbonButton878_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton878.OnClick
        HistoricalDataConstructor("", AdxRibbonButton878.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a literal in every handler, so editing it here changes only what
    ''' AdxRibbonButton879 requests.
    ''' </summary>
    Private Sub AdxRibbonButton879_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton879.OnClick
        HistoricalDataConstructor("", AdxRibbonButton879.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' From here on, handlers appear singly, not in runs. Each is still wired only through its own
    ''' Handles clause. Its position in the file has no effect on when or whether it runs.
    ''' </summary>
    Private Sub AdxRibbonButton982_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton982.OnClick
        ' The date pair passed here is the same oneYearAgo and todaysDate every other handler
        ' uses, so all buttons share one request window at any given moment.
        HistoricalDataConstructor("", AdxRibbonButton982.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler has no Try block, so an exception from HistoricalDataConstructor after a click
    ''' on AdxRibbonButton985 is not caught here.
    ''' </summary>
    Private Sub AdxRibbonButton985_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton985.OnClick
        ' Nothing in this call depends on which button was clicked before, so each click on 985
        ' issues its own full request.
        HistoricalDataConstructor("", AdxRibbonButton985.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' This handler appears before 991 and 992 in the file. Source order does not matter, because
    ''' each handler responds only to the click of the button it names.
    ''' </summary>
    Private Sub AdxRibbonButton995_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton995.OnClick
        ' Clicking 995 twice issues two identical requests, as long as its Caption and the two
        ' date members have not changed between the clicks.
        HistoricalDataConstructor("", AdxRibbonButton995.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Same call shape as every other handler here. The Handles target and the Caption source must
    ''' both refer to AdxRibbonButton991.
    ''' </summary>
    Private Sub AdxRibbonButton991_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton991.OnClick
        HistoricalDataConstructor("", AdxRibbonButton991.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Adding another button of this kind means declaring it as a WithEvents field, then adding a
    ''' handler with this same call that reads that button's own Caption.
    ''' </summary>
    Private Sub AdxRibbonButton992_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, _
                                           ByVal pressed As System.Boolean) Handles AdxRibbonButton992.OnClick
        ' This call uses the same fixed period and date members as every other handler in the
        ' region, so changing either means editing each handler.
        HistoricalDataConstructor("", AdxRibbonButton992.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

#End Region

End Class
