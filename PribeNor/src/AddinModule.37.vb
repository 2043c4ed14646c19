Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Each handler below differs only in which button it names. It passes that button's Caption as
    ''' the first argument of CopyRealtime, followed by the same three trailing values ("", False,
    ''' ""). Because every handler passes the same trailing values, a button's behaviour is decided
    ''' entirely by its caption text. Two buttons with equal captions pass identical arguments, and
    ''' editing a caption changes what that button passes without any edit to its handler.
    ''' </summary>
    Private Sub AdxRibbonButton151_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton151.OnClick
        ' Caption is read when the click arrives, not captured when the ribbon is built. A caption
        ' changed at runtime therefore takes effect on the next click of that button.
        CopyRealtime(AdxRibbonButton151.Caption, "", False, "")
    End Sub
    ''' <summary>
    ''' The pressed argument is never read, so this click reaches CopyRealtime in the same way
    ''' whatever value the ribbon supplies for it. Only the caption text sets this call apart from
    ''' the calls made by the neighbouring buttons.
    ''' </summary>
    Private Sub AdxRibbonButton152_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton152.OnClick
        CopyRealtime(AdxRibbonButton152.Caption, "", False, "")
    End Sub
    ''' <summary>
    ''' The control argument is left unused as well. The button is identified by the field named
    ''' inside the body, not by control, so the Handles clause and the field whose Caption is read
    ''' must name the same button. A handler copied with only its Handles clause changed would still
    ''' send the original button's caption.
    ''' </summary>
    Private Sub AdxRibbonButton153_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton153.OnClick
        CopyRealtime(AdxRibbonButton153.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton154_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton154.OnClick
        ' In Visual Basic a Handles clause only accepts a field declared WithEvents. If this
        ' button's field is renamed, the Handles reference and the Caption reference in the body
        ' both stop compiling, and both must be changed together.
        CopyRealtime(AdxRibbonButton154.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton155_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton155.OnClick
        ' Worked example: if AdxRibbonButton155's Caption is "Alpha" when it is clicked, the call
        ' made is CopyRealtime("Alpha", "", False, ""). After the caption is set to "Beta", the
        ' next click passes "Beta" with the same three trailing values.
        CopyRealtime(AdxRibbonButton155.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton156_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton156.OnClick
        ' The connection to the click comes from the Handles clause, not from the method name.
        ' Renaming this method keeps the button working, but deleting its Handles clause still
        ' compiles and leaves the button doing nothing when clicked.
        CopyRealtime(AdxRibbonButton156.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton157_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton157.OnClick
        CopyRealtime(AdxRibbonButton157.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton158_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton158.OnClick
        ' The sender argument is not cast or inspected. Identifying the button through sender
        ' instead of through the named field would change nothing while each handler serves
        ' exactly one button.
        CopyRealtime(AdxRibbonButton158.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton159_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton159.OnClick
        CopyRealtime(AdxRibbonButton159.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton160_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton160.OnClick
        ' No Try block wraps the call, so any exception thrown by CopyRealtime leaves this handler
        ' without being caught at this level.
        CopyRealtime(AdxRibbonButton160.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton161_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton161.OnClick
        CopyRealtime(AdxRibbonButton161.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton162_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton162.OnClick
        ' If a second method in the class also listed AdxRibbonButton162.OnClick in its Handles
        ' clause, each click would run both methods and call CopyRealtime twice. Each button
        ' should keep exactly one handler.
        CopyRealtime(AdxRibbonButton162.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton163_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton163.OnClick
        CopyRealtime(AdxRibbonButton163.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton164_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton164.OnClick
        CopyRealtime(AdxRibbonButton164.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton165_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton165.OnClick
        ' An empty caption is not filtered out here. It is passed as the first argument exactly as
        ' given, so the call would carry empty strings in three of its four positions.
        CopyRealtime(AdxRibbonButton165.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton166_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton166.OnClick
        CopyRealtime(AdxRibbonButton166.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton167_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton167.OnClick
        CopyRealtime(AdxRibbonButton167.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton168_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton168.OnClick
        CopyRealtime(AdxRibbonButton168.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton169_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton169.OnClick
        ' The handlers share no fields and keep no state of their own. Clicks on different buttons
        ' may arrive in any order, and one click affects the next only through whatever
        ' CopyRealtime does or through a changed caption.
        CopyRealtime(AdxRibbonButton169.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton170_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton170.OnClick
        CopyRealtime(AdxRibbonButton170.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton171_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton171.OnClick
        CopyRealtime(AdxRibbonButton171.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton172_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton172.OnClick
        CopyRealtime(AdxRibbonButton172.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton173_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton173.OnClick
        CopyRealtime(AdxRibbonButton173.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton174_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton174.OnClick
        ' The second, third and fourth arguments are literals written out again in every call
        ' rather than held in one shared place. Changing them for all buttons means editing each
        ' call from AdxRibbonButton151 through AdxRibbonButton304.
        CopyRealtime(AdxRibbonButton174.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton175_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton175.OnClick
        CopyRealtime(AdxRibbonButton175.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton176_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton176.OnClick
        CopyRealtime(AdxRibbonButton176.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton177_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton177.OnClick
        CopyRealtime(AdxRibbonButton177.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton178_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton178.OnClick
        CopyRealtime(AdxRibbonButton178.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton179_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton179.OnClick
        CopyRealtime(AdxRibbonButton179.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton180_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton180.OnClick
        ' Worked example: if AdxRibbonButton180 and AdxRibbonButton181 both carry the caption
        ' "Total", clicking either one makes the identical call CopyRealtime("Total", "", False,
        ' ""), so nothing downstream can tell which of the two was pressed.
        CopyRealtime(AdxRibbonButton180.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton181_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton181.OnClick
        CopyRealtime(AdxRibbonButton181.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton182_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton182.OnClick
        CopyRealtime(AdxRibbonButton182.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton183_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton183.OnClick
        CopyRealtime(AdxRibbonButton183.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton184_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton184.OnClick
        CopyRealtime(AdxRibbonButton184.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton185_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton185.OnClick
        CopyRealtime(AdxRibbonButton185.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton186_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton186.OnClick
        CopyRealtime(AdxRibbonButton186.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton187_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton187.OnClick
        CopyRealtime(AdxRibbonButton187.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton188_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton188.OnClick
        CopyRealtime(AdxRibbonButton188.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton189_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton189.OnClick
        CopyRealtime(AdxRibbonButton189.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton190_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton190.OnClick
        ' The handlers run from AdxRibbonButton151 to AdxRibbonButton304 in consecutive steps, 154
        ' in all, each bound to one button. The number in a handler's name matches the number of
        ' the button it reads.
        CopyRealtime(AdxRibbonButton190.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton191_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton191.OnClick
        CopyRealtime(AdxRibbonButton191.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton192_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton192.OnClick
        CopyRealtime(AdxRibbonButton192.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton193_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton193.OnClick
        CopyRealtime(AdxRibbonButton193.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton194_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton194.OnClick
        CopyRealtime(AdxRibbonButton194.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton195_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton195.OnClick
        CopyRealtime(AdxRibbonButton195.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton196_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton196.OnClick
        CopyRealtime(AdxRibbonButton196.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton197_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton197.OnClick
        CopyRealtime(AdxRibbonButton197.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton198_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton198.OnClick
        CopyRealtime(AdxRibbonButton198.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton199_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton199.OnClick
        CopyRealtime(AdxRibbonButton199.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton200_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton200.OnClick
        ' Caption is read once, as the single call's arguments are evaluated, so a caption changed
        ' during CopyRealtime does not alter the value already passed for this click.
        CopyRealtime(AdxRibbonButton200.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton201_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton201.OnClick
        CopyRealtime(AdxRibbonButton201.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton202_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton202.OnClick
        CopyRealtime(AdxRibbonButton202.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton203_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton203.OnClick
        CopyRealtime(AdxRibbonButton203.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton204_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton204.OnClick
        CopyRealtime(AdxRibbonButton204.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton205_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton205.OnClick
        CopyRealtime(AdxRibbonButton205.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton206_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton206.OnClick
        CopyRealtime(AdxRibbonButton206.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton207_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton207.OnClick
        CopyRealtime(AdxRibbonButton207.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton208_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton208.OnClick
        CopyRealtime(AdxRibbonButton208.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton209_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton209.OnClick
        CopyRealtime(AdxRibbonButton209.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton210_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton210.OnClick
        CopyRealtime(AdxRibbonButton210.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton211_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton211.OnClick
        CopyRealtime(AdxRibbonButton211.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton212_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton212.OnClick
        CopyRealtime(AdxRibbonButton212.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton213_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton213.OnClick
        ' Giving one button different trailing values means editing only that button's call. Its
        ' neighbours keep passing "", False and "", because no argument here is derived from the
        ' button's number or position.
        CopyRealtime(AdxRibbonButton213.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton214_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton214.OnClick
        CopyRealtime(AdxRibbonButton214.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton215_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton215.OnClick
        CopyRealtime(AdxRibbonButton215.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton216_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton216.OnClick
        CopyRealtime(AdxRibbonButton216.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton217_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton217.OnClick
        CopyRealtime(AdxRibbonButton217.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton218_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton218.OnClick
        CopyRealtime(AdxRibbonButton218.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton219_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton219.OnClick
        CopyRealtime(AdxRibbonButton219.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton220_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton220.OnClick
        CopyRealtime(AdxRibbonButton220.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton221_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton221.OnClick
        CopyRealtime(AdxRibbonButton221.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton222_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton222.OnClick
        CopyRealtime(AdxRibbonButton222.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton223_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton223.OnClick
        CopyRealtime(AdxRibbonButton223.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton224_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton224.OnClick
        CopyRealtime(AdxRibbonButton224.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton225_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton225.OnClick
        CopyRealtime(AdxRibbonButton225.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton226_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton226.OnClick
        CopyRealtime(AdxRibbonButton226.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton227_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton227.OnClick
        CopyRealtime(AdxRibbonButton227.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton228_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton228.OnClick
        ' The method is Private but is still reached through the event binding. Code elsewhere in
        ' the class could call it directly with any arguments, since none of the three parameters
        ' is used.
        CopyRealtime(AdxRibbonButton228.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton229_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton229.OnClick
        CopyRealtime(AdxRibbonButton229.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton230_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton230.OnClick
        CopyRealtime(AdxRibbonButton230.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton231_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton231.OnClick
        CopyRealtime(AdxRibbonButton231.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton232_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton232.OnClick
        CopyRealtime(AdxRibbonButton232.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton233_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton233.OnClick
        CopyRealtime(AdxRibbonButton233.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton234_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton234.OnClick
        CopyRealtime(AdxRibbonButton234.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton235_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton235.OnClick
        CopyRealtime(AdxRibbonButton235.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton236_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton236.OnClick
        CopyRealtime(AdxRibbonButton236.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton237_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton237.OnClick
        CopyRealtime(AdxRibbonButton237.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton238_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton238.OnClick
        CopyRealtime(AdxRibbonButton238.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton239_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton239.OnClick
        CopyRealtime(AdxRibbonButton239.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton240_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton240.OnClick
        CopyRealtime(AdxRibbonButton240.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton241_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton241.OnClick
        CopyRealtime(AdxRibbonButton241.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton242_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton242.OnClick
        CopyRealtime(AdxRibbonButton242.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton243_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton243.OnClick
        CopyRealtime(AdxRibbonButton243.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton244_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton244.OnClick
        CopyRealtime(AdxRibbonButton244.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton245_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton245.OnClick
        ' Worked example: a caption of "Net" on AdxRibbonButton245 passes "Net". Renaming that
        ' caption to "Net 2" in the designer changes only what this call passes, because nothing
        ' here compares or parses the caption.
        CopyRealtime(AdxRibbonButton245.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton246_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton246.OnClick
        CopyRealtime(AdxRibbonButton246.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton247_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton247.OnClick
        CopyRealtime(AdxRibbonButton247.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton248_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton248.OnClick
        CopyRealtime(AdxRibbonButton248.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton249_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton249.OnClick
        CopyRealtime(AdxRibbonButton249.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton250_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton250.OnClick
        CopyRealtime(AdxRibbonButton250.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton251_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton251.OnClick
        CopyRealtime(AdxRibbonButton251.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton252_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton252.OnClick
        CopyRealtime(AdxRibbonButton252.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton253_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton253.OnClick
        CopyRealtime(AdxRibbonButton253.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton254_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton254.OnClick
        CopyRealtime(AdxRibbonButton254.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton255_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton255.OnClick
        CopyRealtime(AdxRibbonButton255.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton256_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton256.OnClick
        CopyRealtime(AdxRibbonButton256.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton257_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton257.OnClick
        CopyRealtime(AdxRibbonButton257.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton258_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton258.OnClick
        CopyRealtime(AdxRibbonButton258.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton259_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton259.OnClick
        CopyRealtime(AdxRibbonButton259.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton260_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton260.OnClick
        CopyRealtime(AdxRibbonButton260.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton261_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton261.OnClick
        CopyRealtime(AdxRibbonButton261.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton262_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton262.OnClick
        ' A copy-and-paste slip that leaves AdxRibbonButton261.Caption in this body would still
        ' compile. Clicking AdxRibbonButton262 would then pass button 261's caption, so the number
        ' in the Handles clause and the number in the body must match.
        CopyRealtime(AdxRibbonButton262.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton263_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton263.OnClick
        CopyRealtime(AdxRibbonButton263.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton264_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton264.OnClick
        CopyRealtime(AdxRibbonButton264.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton265_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton265.OnClick
        CopyRealtime(AdxRibbonButton265.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton266_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton266.OnClick
        CopyRealtime(AdxRibbonButton266.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton267_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton267.OnClick
        CopyRealtime(AdxRibbonButton267.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton268_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton268.OnClick
        CopyRealtime(AdxRibbonButton268.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton269_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton269.OnClick
        CopyRealtime(AdxRibbonButton269.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton270_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton270.OnClick
        CopyRealtime(AdxRibbonButton270.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton271_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton271.OnClick
        CopyRealtime(AdxRibbonButton271.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton272_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton272.OnClick
        CopyRealtime(AdxRibbonButton272.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton273_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton273.OnClick
        CopyRealtime(AdxRibbonButton273.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton274_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton274.OnClick
        CopyRealtime(AdxRibbonButton274.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton275_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton275.OnClick
        CopyRealtime(AdxRibbonButton275.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton276_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton276.OnClick
        CopyRealtime(AdxRibbonButton276.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton277_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton277.OnClick
        CopyRealtime(AdxRibbonButton277.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton278_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton278.OnClick
        CopyRealtime(AdxRibbonButton278.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton279_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton279.OnClick
        ' All four arguments are supplied in the same order in every call. A change to
        ' CopyRealtime's parameter list breaks every handler at once at compile time, rather than
        ' any one of them failing silently.
        CopyRealtime(AdxRibbonButton279.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton280_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton280.OnClick
        CopyRealtime(AdxRibbonButton280.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton281_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton281.OnClick
        CopyRealtime(AdxRibbonButton281.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton282_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton282.OnClick
        CopyRealtime(AdxRibbonButton282.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton283_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton283.OnClick
        CopyRealtime(AdxRibbonButton283.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton284_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton284.OnClick
        CopyRealtime(AdxRibbonButton284.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton285_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton285.OnClick
        CopyRealtime(AdxRibbonButton285.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton286_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton286.OnClick
        CopyRealtime(AdxRibbonButton286.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton287_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton287.OnClick
        CopyRealtime(AdxRibbonButton287.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton288_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton288.OnClick
        CopyRealtime(AdxRibbonButton288.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton289_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton289.OnClick
        CopyRealtime(AdxRibbonButton289.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton290_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton290.OnClick
        CopyRealtime(AdxRibbonButton290.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton291_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton291.OnClick
        CopyRealtime(AdxRibbonButton291.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton292_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton292.OnClick
        CopyRealtime(AdxRibbonButton292.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton293_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton293.OnClick
        ' Nothing here checks whether the button is enabled or visible. That state is left to the
        ' ribbon, and this body runs whenever the click event is raised.
        CopyRealtime(AdxRibbonButton293.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton294_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton294.OnClick
        CopyRealtime(AdxRibbonButton294.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton295_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton295.OnClick
        CopyRealtime(AdxRibbonButton295.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton296_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton296.OnClick
        CopyRealtime(AdxRibbonButton296.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton297_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton297.OnClick
        CopyRealtime(AdxRibbonButton297.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton298_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton298.OnClick
        CopyRealtime(AdxRibbonButton298.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton299_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton299.OnClick
        CopyRealtime(AdxRibbonButton299.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton300_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton300.OnClick
        CopyRealtime(AdxRibbonButton300.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton301_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton301.OnClick
        CopyRealtime(AdxRibbonButton301.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton302_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton302.OnClick
        CopyRealtime(AdxRibbonButton302.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton303_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton303.OnClick
        ' Each body is one statement, so the click's whole effect lives in CopyRealtime. Behaviour
        ' shared by all buttons belongs there, and per-button behaviour can only come through the
        ' caption or through a changed argument in one specific call.
        CopyRealtime(AdxRibbonButton303.Caption, "", False, "")
    End Sub
    ''' <summary>
    ''' A new button follows the same two-step pattern. First, a Handles clause on its OnClick
    ''' event. Second, a single CopyRealtime call passing that same button's Caption with the shared
    ''' trailing values.
    ''' </summary>
    Private Sub AdxRibbonButton304_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton304.OnClick
        ' Like every handler above it, this one reads its caption at the moment of the click and
        ' passes "", False and "" after it. A new button added after this one follows the same two
        ' steps described in the summary.
        CopyRealtime(AdxRibbonButton304.Caption, "", False, "")
    End Sub

End Class
