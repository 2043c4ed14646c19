Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule


    'sender is passed in to denote the object
    'control is passed in to help identify the actual control
    'pressed (where provided) denotes if the button is pressed or toggled on

    Private Sub AdxRibbonButton1677_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1677.OnClick

        ' Every handler in this block differs only in which button's caption it passes. Renaming a
        ' caption in the designer changes the request that button sends, and the other three
        ' arguments are fixed.
        CopyRealtime(AdxRibbonButton1677.Caption, "", False, "")

    End Sub

    ''' <summary>
    ''' Like the first handler, this reads its own button's Caption property when the click happens,
    ''' so a caption changed at run time is what gets sent. The three trailing arguments are the
    ''' same "", False, "" in every CopyRealtime call here.
    ''' </summary>
    Private Sub AdxRibbonButton1678_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1678.OnClick
        CopyRealtime(AdxRibbonButton1678.Caption, "", False, "")

    End Sub

    ''' <summary>
    ''' Each handler names its own control twice, once in the Handles clause and once in the Caption
    ''' reference. When copying a handler for a new button, change both names. Otherwise the click
    ''' never reaches the new handler, or it sends the caption of the button it was copied from.
    ''' </summary>
    Private Sub AdxRibbonButton1679_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1679.OnClick
        CopyRealtime(AdxRibbonButton1679.Caption, "", False, "")

    End Sub

    ''' <summary>
    ''' The sender, control and pressed parameters are ignored, so the request depends only on the
    ''' caption text. Two buttons with the same caption send identical requests, and a blank caption
    ''' sends an empty first argument.
    ''' </summary>
    Private Sub AdxRibbonButton1680_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1680.OnClick
        CopyRealtime(AdxRibbonButton1680.Caption, "", False, "")

    End Sub

    ''' <summary>
    ''' No Try block surrounds this call. An exception raised inside CopyRealtime therefore leaves
    ''' the click handler unhandled, unlike the MNChains handler near the end, which discards its
    ''' exception.
    ''' </summary>
    Private Sub AdxRibbonButton1681_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1681.OnClick
        CopyRealtime(AdxRibbonButton1681.Caption, "", False, "")

    End Sub

    ''' <summary>
    ''' The caption comes from the control rather than being stored in the handler. So the caption
    ''' set in the ribbon designer, or any later change to it, decides what this button requests.
    ''' </summary>
    Private Sub AdxRibbonButton1682_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1682.OnClick
        CopyRealtime(AdxRibbonButton1682.Caption, "", False, "")

    End Sub

    ''' <summary>
    ''' Handlers 1677 through 1698 form one block of CopyRealtime buttons. To add another, copy one
    ''' of these and change only the control name, since the behaviour lives in the shared call and
    ''' in the button's caption.
    ''' </summary>
    Private Sub AdxRibbonButton1683_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1683.OnClick
        CopyRealtime(AdxRibbonButton1683.Caption, "", False, "")

    End Sub

    Private Sub AdxRibbonButton1684_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1684.OnClick
        CopyRealtime(AdxRibbonButton1684.Caption, "", False, "")

    End Sub

    Private Sub AdxRibbonButton1685_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1685.OnClick
        CopyRealtime(AdxRibbonButton1685.Caption, "", False, "")

    End Sub

    Private Sub AdxRibbonButton1686_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1686.OnClick
        CopyRealtime(AdxRibbonButton1686.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1687_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1687.OnClick
        ' The call runs inside the click handler, and the handler returns only after CopyRealtime
        ' does.
        CopyRealtime(AdxRibbonButton1687.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1688_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1688.OnClick
        CopyRealtime(AdxRibbonButton1688.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1689_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1689.OnClick
        CopyRealtime(AdxRibbonButton1689.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1690_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1690.OnClick
        CopyRealtime(AdxRibbonButton1690.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1691_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1691.OnClick
        CopyRealtime(AdxRibbonButton1691.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1692_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1692.OnClick
        CopyRealtime(AdxRibbonButton1692.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1693_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1693.OnClick
        CopyRealtime(AdxRibbonButton1693.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1694_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1694.OnClick
        CopyRealtime(AdxRibbonButton1694.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1695_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1695.OnClick
        ' Two quick clicks issue two requests. Each click runs its own CopyRealtime call, with no
        ' guard or flag between them.
        CopyRealtime(AdxRibbonButton1695.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1696_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1696.OnClick
        CopyRealtime(AdxRibbonButton1696.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1697_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1697.OnClick
        CopyRealtime(AdxRibbonButton1697.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1698_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1698.OnClick
        ' Last of the CopyRealtime block. The buttons below call HistoricalDataConstructor with
        ' six arguments: two texts, a start date, an end date, a frequency string and an
        ' adjustment string.
        CopyRealtime(AdxRibbonButton1698.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1700_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1700.OnClick
        ' adjustmentFactor is read at click time, so the box ticked at that moment applies. Only
        ' this group of buttons passes it; every other historical query passes "" and is never
        ' adjusted.
        HistoricalDataConstructor("", AdxRibbonButton1700.Caption, oneYearAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub

    ''' <summary>
    ''' Buttons 1699 to 1704 form the group that passes adjustmentFactor. Example: tick the Cash
    ''' Dividend box and click here, and the last argument is the text ,"AdjustmentFactor=Cash
    ''' Dividend". Untick it and click again, and the same caption goes out with an empty last
    ''' argument.
    ''' </summary>
    Private Sub AdxRibbonButton1699_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1699.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1699.Caption, oneYearAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub

    ''' <summary>
    ''' The caption goes in the second argument with an empty first argument, the reverse of the
    ''' 1705 group further down. Moving the caption to the other position changes the request even
    ''' though the text is the same.
    ''' </summary>
    Private Sub AdxRibbonButton1701_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1701.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1701.Caption, oneYearAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub

    Private Sub AdxRibbonButton1702_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1702.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1702.Caption, oneYearAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub

    ''' <summary>
    ''' oneYearAgo and todaysDate are fields read as they stand when the click runs. This handler
    ''' does not compute them, so the window covers whatever dates those fields hold at that moment.
    ''' </summary>
    Private Sub AdxRibbonButton1703_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1703.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1703.Caption, oneYearAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub

    Private Sub AdxRibbonButton1704_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1704.OnClick
        ' Last of the adjustment group. A new button that should honour the tick boxes must pass
        ' adjustmentFactor in the sixth position like these. Passing "", as the later groups do,
        ' makes it ignore the boxes.
        HistoricalDataConstructor("", AdxRibbonButton1704.Caption, oneYearAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub

    Private Sub AdxRibbonCheckBox14_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox14.OnClick
        ' The branch reads the control's Pressed property rather than the pressed parameter. Both
        ' the set path and the clear path rely on it already holding the state that results from
        ' this click.
        If AdxRibbonCheckBox14.Pressed Then
            ' Clearing the other four boxes makes the five boxes act as one radio group. At most
            ' one is pressed at a time, and adjustmentFactor only ever holds a single argument.
            AdxRibbonCheckBox15.Pressed = False
            ' The clearing runs before adjustmentFactor is assigned, so by the time the new value
            ' is set no other box can still be pressed.
            AdxRibbonCheckBox16.Pressed = False
            AdxRibbonCheckBox17.Pressed = False
            AdxRibbonCheckBox18.Pressed = False
            ' The value starts with a comma and carries its own doubled quotes, so appending it to
            ' the argument list adds one quoted argument, "AdjustmentFactor=Split Only". An empty
            ' string appends nothing, which is how "no adjustment" is expressed.
            adjustmentFactor = ",""AdjustmentFactor=Split Only"""
        Else
            ' Unticking the active box returns to no adjustment at all. It does not fall back to a
            ' box chosen earlier, because the other boxes were already cleared when this one was
            ' pressed.
            adjustmentFactor = ""
        End If
        ' This must run after adjustmentFactor and the Pressed states are set, since it reads the
        ' final state of all five boxes to choose the menu icon.
        AdjustmentHeaderChange()
    End Sub

    ''' <summary>
    ''' Same pattern as box 14, with Cash Dividend as the value. Each of the five handlers lists the
    ''' other boxes in a different order, but every one clears exactly the four boxes other than
    ''' itself. That is what keeps at most one box pressed.
    ''' </summary>
    Private Sub AdxRibbonCheckBox15_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox15.OnClick
        If AdxRibbonCheckBox15.Pressed Then
            AdxRibbonCheckBox14.Pressed = False
            AdxRibbonCheckBox16.Pressed = False
            AdxRibbonCheckBox17.Pressed = False
            AdxRibbonCheckBox18.Pressed = False
            adjustmentFactor = ",""AdjustmentFactor=Cash Dividend"""
        Else
            ' Example: with box 15 ticked, clicking it again lands here. adjustmentFactor becomes
            ' empty, AdjustmentHeaderChange finds no box pressed, and the menu switches back to
            ' ImageList3 with a light gray transparent colour.
            adjustmentFactor = ""
        End If
        AdjustmentHeaderChange()
    End Sub

    ''' <summary>
    ''' Box 16's handler clears 15 first and then 14. The order of the four assignments does not
    ''' matter, only that all four run before adjustmentFactor and the header are updated.
    ''' </summary>
    Private Sub AdxRibbonCheckBox16_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox16.OnClick
        If AdxRibbonCheckBox16.Pressed Then
            AdxRibbonCheckBox15.Pressed = False
            AdxRibbonCheckBox14.Pressed = False
            AdxRibbonCheckBox17.Pressed = False
            AdxRibbonCheckBox18.Pressed = False
            ' The phrase keeps its spaces because the doubled quotes put all of
            ' AdjustmentFactor=Split and Proportional Cash Dividend inside one quoted argument.
            adjustmentFactor = ",""AdjustmentFactor=Split and Proportional Cash Dividend"""
        Else
            adjustmentFactor = ""
        End If
        AdjustmentHeaderChange()
    End Sub

    Private Sub AdxRibbonCheckBox17_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox17.OnClick
        If AdxRibbonCheckBox17.Pressed Then
            AdxRibbonCheckBox15.Pressed = False
            AdxRibbonCheckBox16.Pressed = False
            AdxRibbonCheckBox14.Pressed = False
            AdxRibbonCheckBox18.Pressed = False
            ' The source literal ",""AdjustmentFactor=Split and Cash Dividend""" yields the text
            ' ,"AdjustmentFactor=Split and Cash Dividend". That is one comma, one opening quote,
            ' the phrase and one closing quote, because each doubled quote in the source becomes a
            ' single character.
            adjustmentFactor = ",""AdjustmentFactor=Split and Cash Dividend"""
        Else
            adjustmentFactor = ""
        End If
        AdjustmentHeaderChange()
    End Sub

    ''' <summary>
    ''' Adding a sixth option needs three changes: a new handler in this pattern, the new box in the
    ''' clearing list of each of the five existing handlers, and the new box in the test in
    ''' AdjustmentHeaderChange. Missing any of these lets two boxes be pressed together or leaves
    ''' the icon out of step with adjustmentFactor.
    ''' </summary>
    Private Sub AdxRibbonCheckBox18_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox18.OnClick
        If AdxRibbonCheckBox18.Pressed Then
            AdxRibbonCheckBox15.Pressed = False
            AdxRibbonCheckBox16.Pressed = False
            AdxRibbonCheckBox17.Pressed = False
            AdxRibbonCheckBox14.Pressed = False
            adjustmentFactor = ",""AdjustmentFactor=All"""
        Else : adjustmentFactor = ""
        End If
        ' Called on both branches, so the icon is refreshed whether this click turned the option
        ' on or off.
        AdjustmentHeaderChange()
    End Sub

    ''' <summary>
    ''' Chooses the menu icon from the pressed states of the five boxes, not from adjustmentFactor,
    ''' so it gives the same result whichever handler calls it. It takes no arguments and returns
    ''' nothing.
    ''' </summary>
    Sub AdjustmentHeaderChange()
        ' Because pressing one box clears the others, this test is true exactly when
        ' adjustmentFactor is non-empty. The icon and the value sent with queries stay in step
        ' only while that holds.
        If AdxRibbonCheckBox18.Pressed = True Or AdxRibbonCheckBox17.Pressed = True Or AdxRibbonCheckBox16.Pressed = True _
            Or AdxRibbonCheckBox15.Pressed = True Or AdxRibbonCheckBox14.Pressed = True Then
            ' ImageList4 marks that an adjustment is active, and ImageList3 marks that none is.
            ' Each list is used at index 0, so that image must stay first in both lists.
            AdxRibbonMenu161.ImageList = ImageList4
            ' Image is an index into ImageList. So 0 here means the first image of ImageList4, and
            ' the same 0 below means the first image of ImageList3.
            AdxRibbonMenu161.Image = 0
            ' Each image list has its own background colour, so the transparent colour changes
            ' with the list. A mismatch would show the background around the icon.
            AdxRibbonMenu161.ImageTransparentColor = Color.White
        Else : AdxRibbonMenu161.ImageList = ImageList3
            AdxRibbonMenu161.Image = 0
            ' LightGray pairs with ImageList3 just as White pairs with ImageList4. If either
            ' list's images are redrawn on another background, the colour set here must change
            ' with them.
            AdxRibbonMenu161.ImageTransparentColor = Color.LightGray
        End If
    End Sub

    Private Sub AdxRibbonButton1705_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1705.OnClick
        ' In this group the caption is the first argument and the second is always "USA". The
        ' window runs from oneYearAgo to todaysDate with daily rows and no adjustment.
        HistoricalDataConstructor(AdxRibbonButton1705.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' In the 1705 to 1737 group the caption goes first, the second argument is always "USA" and
    ''' the adjustment argument is always empty. Ticking an adjustment box therefore never changes
    ''' what these buttons send.
    ''' </summary>
    Private Sub AdxRibbonButton1707_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1707.OnClick
        HistoricalDataConstructor(AdxRibbonButton1707.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1708_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1708.OnClick
        HistoricalDataConstructor(AdxRibbonButton1708.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1709_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1709.OnClick
        HistoricalDataConstructor(AdxRibbonButton1709.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1710_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1710.OnClick
        HistoricalDataConstructor(AdxRibbonButton1710.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1711_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1711.OnClick
        ' The second argument is the literal "USA" and is not taken from any control. Every button
        ' in this group sends that same value regardless of where it sits on the ribbon.
        HistoricalDataConstructor(AdxRibbonButton1711.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1712_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1712.OnClick
        HistoricalDataConstructor(AdxRibbonButton1712.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1713_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1713.OnClick
        HistoricalDataConstructor(AdxRibbonButton1713.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1714_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1714.OnClick
        HistoricalDataConstructor(AdxRibbonButton1714.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1715_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1715.OnClick
        HistoricalDataConstructor(AdxRibbonButton1715.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1716_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1716.OnClick
        HistoricalDataConstructor(AdxRibbonButton1716.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1717_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1717.OnClick
        HistoricalDataConstructor(AdxRibbonButton1717.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1718_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1718.OnClick
        HistoricalDataConstructor(AdxRibbonButton1718.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1719_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1719.OnClick
        HistoricalDataConstructor(AdxRibbonButton1719.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1720_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1720.OnClick
        HistoricalDataConstructor(AdxRibbonButton1720.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1721_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1721.OnClick
        HistoricalDataConstructor(AdxRibbonButton1721.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1722_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1722.OnClick
        HistoricalDataConstructor(AdxRibbonButton1722.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Every handler in this group repeats the same literals. Changing the frequency or the date
    ''' window for the group means editing each handler, because no shared constant holds them.
    ''' </summary>
    Private Sub AdxRibbonButton1726_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1726.OnClick
        HistoricalDataConstructor(AdxRibbonButton1726.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1727_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1727.OnClick
        HistoricalDataConstructor(AdxRibbonButton1727.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1728_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1728.OnClick
        HistoricalDataConstructor(AdxRibbonButton1728.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1729_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1729.OnClick
        HistoricalDataConstructor(AdxRibbonButton1729.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1730_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1730.OnClick
        HistoricalDataConstructor(AdxRibbonButton1730.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1731_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1731.OnClick
        HistoricalDataConstructor(AdxRibbonButton1731.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1732_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1732.OnClick
        HistoricalDataConstructor(AdxRibbonButton1732.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1733_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1733.OnClick
        HistoricalDataConstructor(AdxRibbonButton1733.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1734_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1734.OnClick
        HistoricalDataConstructor(AdxRibbonButton1734.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1735_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1735.OnClick
        HistoricalDataConstructor(AdxRibbonButton1735.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1736_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1736.OnClick
        HistoricalDataConstructor(AdxRibbonButton1736.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1737_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1737.OnClick
        HistoricalDataConstructor(AdxRibbonButton1737.Caption, "USA", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1738_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1738.OnClick
        ' Same shape as the group above, but with an empty second argument instead of "USA".
        HistoricalDataConstructor(AdxRibbonButton1738.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Buttons 1738 to 1760 send the caption first with an empty second argument. Apart from that
    ''' second argument they match the USA group exactly, including the one-year daily window and no
    ''' adjustment.
    ''' </summary>
    Private Sub AdxRibbonButton1739_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1739.OnClick
        HistoricalDataConstructor(AdxRibbonButton1739.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1740_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1740.OnClick
        HistoricalDataConstructor(AdxRibbonButton1740.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1741_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1741.OnClick
        HistoricalDataConstructor(AdxRibbonButton1741.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1742_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1742.OnClick
        HistoricalDataConstructor(AdxRibbonButton1742.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1743_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1743.OnClick
        HistoricalDataConstructor(AdxRibbonButton1743.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1744_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1744.OnClick
        HistoricalDataConstructor(AdxRibbonButton1744.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1745_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1745.OnClick
        HistoricalDataConstructor(AdxRibbonButton1745.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1746_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1746.OnClick
        HistoricalDataConstructor(AdxRibbonButton1746.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1747_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1747.OnClick
        HistoricalDataConstructor(AdxRibbonButton1747.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1748_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1748.OnClick
        HistoricalDataConstructor(AdxRibbonButton1748.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1749_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1749.OnClick
        HistoricalDataConstructor(AdxRibbonButton1749.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1750_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1750.OnClick
        HistoricalDataConstructor(AdxRibbonButton1750.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1751_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1751.OnClick
        ' As in every group here, the caption is not checked before the call. An empty caption
        ' reaches HistoricalDataConstructor as an empty first argument alongside an empty second
        ' one.
        HistoricalDataConstructor(AdxRibbonButton1751.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1752_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1752.OnClick
        HistoricalDataConstructor(AdxRibbonButton1752.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1753_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1753.OnClick
        HistoricalDataConstructor(AdxRibbonButton1753.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1754_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1754.OnClick
        HistoricalDataConstructor(AdxRibbonButton1754.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1755_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1755.OnClick
        HistoricalDataConstructor(AdxRibbonButton1755.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1756_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1756.OnClick
        HistoricalDataConstructor(AdxRibbonButton1756.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1757_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1757.OnClick
        HistoricalDataConstructor(AdxRibbonButton1757.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1758_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1758.OnClick
        HistoricalDataConstructor(AdxRibbonButton1758.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1759_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1759.OnClick
        HistoricalDataConstructor(AdxRibbonButton1759.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1760_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1760.OnClick
        HistoricalDataConstructor(AdxRibbonButton1760.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1768_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1768.OnClick
        ' The caption is passed as the first argument of calendarsPrint and the second is always
        ' empty, so the caption alone selects what is printed.
        calendarsPrint(AdxRibbonButton1768.Caption, "")
    End Sub

    ''' <summary>
    ''' Buttons 1769 to 1777 use the caption-second order of the 1699 group. They pass "" instead of
    ''' adjustmentFactor, so they ignore the tick boxes.
    ''' </summary>
    Private Sub AdxRibbonButton1769_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1769.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1769.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1770_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1770.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1770.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1771_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1771.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1771.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1772_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1772.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1772.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1773_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1773.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1773.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1774_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1774.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1774.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1775_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1775.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1775.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1776_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1776.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1776.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1777_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1777.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1777.Caption, oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1779_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1779.OnClick
        ' Like button 1768, this sends only its caption to calendarsPrint, with an empty second
        ' argument. The calendar buttons 1768, 1779, 1780 and 1784 share this exact call.
        calendarsPrint(AdxRibbonButton1779.Caption, "")
    End Sub

    Private Sub AdxRibbonButton1780_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1780.OnClick
        calendarsPrint(AdxRibbonButton1780.Caption, "")
    End Sub

    ''' <summary>
    ''' Unlike the caption-driven handlers above, this call reads no control, so renaming the button
    ''' in the designer leaves the request unchanged.
    ''' </summary>
    Private Sub AdxRibbonButton1781_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1781.OnClick
        ' The fixed text "CFTC COTR" is sent instead of a caption. The start and end dates are
        ' both todaysDate, and the frequency is "N/A" rather than "Daily".
        HistoricalDataConstructor("CFTC COTR", "", todaysDate, todaysDate, "N/A", "")
    End Sub

    Private Sub AdxRibbonButton1782_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean)
        ' This differs from the button above only in passing "Selected" as the second argument.
        HistoricalDataConstructor("CFTC COTR", "Selected", todaysDate, todaysDate, "N/A", "")
    End Sub

    Private Sub AdxRibbonButton1783_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1783.OnClick
        ' This is the same call as the CFTC button with an empty second argument, but with "ICE
        ' COTR" as the first argument.
        HistoricalDataConstructor("ICE COTR", "", todaysDate, todaysDate, "N/A", "")
    End Sub

    ''' <summary>
    ''' Once wrapped in quotes, the text holds six values. The first is X:EURUSD, followed by five
    ''' quoted settings: ListType=Forward Points and four IncludeField entries, for Description,
    ''' Forward Point, Mid and Spot Rate.
    ''' </summary>
    Private Sub AdxRibbonButton1045_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1045.OnClick

        ' Any exception from the call is discarded without a message.
        Try
            ' Inside a Visual Basic string a doubled quote is one quote character. The text
            ' therefore becomes several quoted arguments, but it lacks the opening quote of the
            ' first and the closing quote of the last. It forms a well-formed list only when the
            ' call wraps it in one pair of quotes.
            createFunctionAndInputs("MNChains", "X:EURUSD"",""ListType=Forward Points"",""IncludeField=Description"",""IncludeField=Forward Point"",""IncludeField=Mid"",""IncludeField=Spot Rate")
        Catch
        End Try
    End Sub

    Private Sub AdxRibbonButton1784_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1784.OnClick
        ' Fourth calendar button. Its caption, not its position on the ribbon, selects what
        ' calendarsPrint receives.
        calendarsPrint(AdxRibbonButton1784.Caption, "")
    End Sub

    Private Sub AdxRibbonButton1785_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1785.OnClick
        ' This is the only historical button here that uses threeMonthsAgo as its start instead of
        ' oneYearAgo.
        HistoricalDataConstructor("", AdxRibbonButton1785.Caption, threeMonthsAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Creates a new FunctionGenerator form on every click and shows it modeless, so Show returns
    ''' at once and several such windows can be open together. Nothing is passed to the form before
    ''' it opens.
    ''' </summary>
    Private Sub AdxRibbonButton1787_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1787.OnClick
        Dim functionGenerator As New FunctionGenerator
        functionGenerator.Show()
    End Sub

    ''' <summary>
    ''' Opens the search form with its asset-class option and symbol prefilled from the shared
    ''' fields currentAssetClass and inputName, read as they stand at the click.
    ''' </summary>
    Private Sub AdxRibbonButton1786_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1786.OnClick
        ' A new form is created on each click, so no state carries over from an earlier search
        ' window.
        Dim SearchFundamentals As New SearchFundamentals
        ' Only these nine exact values preselect an option. Any other value, including an empty
        ' one, leaves every option at the form's designer default.
        If currentAssetClass = "USEQUITY" Then
            ' The tests run in order and stop at the first match. Because the nine values are all
            ' different, at most one option is set here per click.
            SearchFundamentals.USEquityButton.Checked = True
        ElseIf currentAssetClass = "USEQUITYOPTION" Then
            ' Setting Checked before Show means the form already shows this choice when it first
            ' appears.
            SearchFundamentals.USEquityOptionsButton.Checked = True
        ElseIf currentAssetClass = "INTLEQUITY" Then
            ' INTLEQUITY maps to internationalEquityButton. The control names do not follow the
            ' values one to one, so read the mapping from this chain rather than deriving it from
            ' the value.
            SearchFundamentals.internationalEquityButton.Checked = True
        ElseIf currentAssetClass = "FX" Then
            SearchFundamentals.FXButton.Checked = True
        ElseIf currentAssetClass = "CORPBOND" Then
            SearchFundamentals.CorporateBondButton.Checked = True
        ElseIf currentAssetClass = "FUTURE" Then
            SearchFundamentals.FuturesButton.Checked = True
        ElseIf currentAssetClass = "GOVBOND" Then
            SearchFundamentals.GovernmentBondButton.Checked = True
        ElseIf currentAssetClass = "INTLINDEX" Then
            SearchFundamentals.internationalIndexesButton.Checked = True
        ElseIf currentAssetClass = "USINDEX" Then
            ' The last test covers USINDEX. Adding an asset class means one more ElseIf here,
            ' naming both the value and the form's control for it.
            SearchFundamentals.USindexButton.Checked = True
        End If

        ' The symbol box starts with the current inputName, so the search opens on the symbol
        ' already in use.
        SearchFundamentals.SymbolTextBox.Text = inputName
        ' Show is modeless and returns at once. Repeated clicks can leave several search windows
        ' open together.
        SearchFundamentals.Show()
    End Sub
End Class
