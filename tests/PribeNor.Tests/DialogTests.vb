Imports System.Windows.Forms
Imports MelmeTor.RtdServer
Imports PribeNor
Imports Xunit

' The dialogs, the Function Builder, the symbol labels and the version check, driven from ribbon
' clicks and Excel events in the Excel stand-in host; each dialog through its own controls.
<Collection("RibbonHost")>
Public Class DialogTests
    ''' <summary>
    ''' This field is not ReadOnly, because the version test replaces it with a freshly started
    ''' module to reset its once-per-session check.
    ''' </summary>
    Private m As AddinModule = CType(RibbonHost.Start(), AddinModule)

    ' Runs act. Each form it opens (a modal one from Application.Idle, a modeless one after act) is
    ' handed to drive when it is a T, then closed if still open. Returns the titles of those forms.
    Private Shared Function Opened(Of T As Form)(act As Action, Optional drive As Action(Of T) = Nothing) As List(Of String)
        ' This snapshots the forms already open, so only forms the action opens are handled;
        ' HashSet.Add returns False for a form already seen, so each form is handled once.
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim titles As New List(Of String), failure As Exception = Nothing
        ' Application.Idle also fires inside a modal dialog's message loop, so the handler can
        ' drive a dialog while act is still blocked in ShowDialog.
        Dim handler As EventHandler =
            Sub(s, e)
                ' ToList copies the forms first, because closing one changes Application.OpenForms
                ' during the loop.
                For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso seen.Add(x)).ToList()
                    titles.Add(f.Text)
                    Try
                        If drive IsNot Nothing AndAlso TypeOf f Is T Then drive(CType(f, T))
                    Catch ex As Exception
                        ' Only the first exception is kept, and it is rethrown after the handler
                        ' is removed, so a failing assertion still lets the form close and
                        ' ShowDialog return.
                        failure = If(failure, ex)
                    End Try
                    ' A form whose buttons already set DialogResult is left to close itself; Close
                    ' on a modal form ends ShowDialog with DialogResult.Cancel.
                    If Not f.IsDisposed AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then f.Close()
                Next
            End Sub
        AddHandler Application.Idle, handler
        Try
            act()
            ' One more direct call catches modeless forms that act showed just before returning.
            handler(Nothing, EventArgs.Empty)
        Finally
            ' Removing the handler in Finally stops it from reaching forms opened by later tests,
            ' even when act throws.
            RemoveHandler Application.Idle, handler
        End Try
        If failure IsNot Nothing Then Throw failure
        Return titles
    End Function

    Private Function Formula(row As Integer, col As Integer) As String
        Return CStr(RibbonHost.App(row, col).Formula)
    End Function

    <Fact>
    Public Sub HelpButton_OpensBrowserForm()
        Dim fill As DockStyle
        ' The Dock value is captured inside drive, because the form is closed once drive returns.
        Assert.Single(Opened(Of WebBrowser)(Sub() RibbonHost.Click(m, "AdxRibbonButton376"), Sub(f) fill = f.WebBrowser1.Dock))
        Assert.Equal(DockStyle.Fill, fill)
    End Sub

    <Fact>
    Public Sub RibbonOptions_OkAppliesEmptyClearsCancelLeaves()
        ' The end date is set before the click to check that the dialog's Load shows the module's
        ' current values.
        m.uiInputEnd = "12/31/2099"
        Dim shown As String = Nothing
        Opened(Of OptionalArgs)(Sub() RibbonHost.Click(m, "AdxRibbonButton1164"),
            Sub(f)
                shown = f.StartDateTextBox.Text & "|" & f.EndDateTextBox.Text
                f.StartDateTextBox.Text = "01/02/2015"
                f.EndDateTextBox.Text = ""
                f.OK_Button.PerformClick()
            End Sub)
        ' The start box shows empty and the end box shows 12/31/2099, joined by the bar.
        Assert.Equal("|12/31/2099", shown)
        RibbonHost.Click(m, "AdxRibbonButton1165")
        ' The emptied end box cleared its override, so the 1165 formula falls back to
        ' m.todaysDate, while the start override applies.
        Assert.Equal("=HistoricalData(""AAPL"",""" & m.AdxRibbonButton1165.Caption & """,""01/02/2015"",""" & m.todaysDate & """,""Daily"")", Formula(1, 1))
        Opened(Of OptionalArgs)(Sub() RibbonHost.Click(m, "AdxRibbonButton1113"),
            Sub(f)
                f.StartDateTextBox.Text = ""
                f.Cancel_Button.PerformClick()
            End Sub)
        ' Cancel on the dialog from button 1113 leaves the start date that the earlier OK set.
        Assert.Equal("01/02/2015", m.uiInputStart)
    End Sub

    <Fact>
    Public Sub VWAPWizard_RefusesEmptyInputs_SuffixFollowsChoice()
        Dim d = Date.Today.ToShortDateString()
        ' The first paste lands on an array, which is cleared with the cells below left in place.
        RibbonHost.App(1, 1).SetArray(2, 2, "={1}")
        RibbonHost.App(3, 1).Formula = "below"
        ' Each entry is "periodicity shown in ComboBox5|suffix expected after the count".
        For Each choice In {"Daily|D", "Intraday (Minutes)|M", "Intraday (Seconds)|S"}
            Dim refused As Boolean
            Opened(Of VWAPWizard)(Sub() RibbonHost.Click(m, "AdxRibbonButton838"),
                Sub(f)
                    f.TextBox2.Text = "5"
                    refused = Not f.OK_Button.Enabled
                    f.TextBox1.Text = "IBM"
                    f.TextBox2.Text = ""
                    ' This uses And, not AndAlso, so refused stays True only if OK was disabled
                    ' both with the ticker empty and with the count empty.
                    refused = refused And Not f.OK_Button.Enabled
                    f.TextBox2.Text = "5"
                    f.ComboBox5.SelectedItem = choice.Split("|"c)(0)
                    f.OK_Button.PerformClick()
                End Sub)
            Assert.True(refused)
            ' The times 9:30 and 16:00 are the wizard's Load defaults; the expected string keeps a
            ' space before the last comma.
            Assert.Equal("=VWAPCalculator(""IBM"",""" & d & " 9:30"",""" & d & " 16:00"" ,""5" & choice.Split("|"c)(1) & """)", Formula(1, 1))
        Next
        ' After three pastes, A3 still holds "below", so only the array was cleared.
        Assert.Equal("below", Formula(3, 1))
        ' Cancel leaves the cell alone.
        RibbonHost.App(1, 1).Formula = ""
        ' Only the ticker is filled in, so OK stays disabled; Opened then closes the form, which
        ' counts as Cancel, and A1 stays empty.
        Opened(Of VWAPWizard)(Sub() RibbonHost.Click(m, "AdxRibbonButton838"), Sub(f) f.TextBox1.Text = "IBM")
        Assert.Equal("", Formula(1, 1))
    End Sub

    <Fact>
    Public Sub FunctionBuilder_BuildsRealtimeThenHistorical()
        Opened(Of FunctionGenerator)(Sub() RibbonHost.Click(m, "AdxRibbonButton1787"),
            Sub(f)
                f.TextBox1.Text = "MSFT"
                f.TextBox2.Text = "Last"
                f.RadioButton1.Checked = True
                f.Button1.PerformClick()
            End Sub)
        ' The second formula is expected in B1, because the first insertion moved the active cell
        ' one column right.
        Dim start As String = Nothing, [end] As String = Nothing, stayedOpen As Boolean
        Dim titles = Opened(Of FunctionGenerator)(Sub() RibbonHost.Click(m, "AdxRibbonButton1787"),
            Sub(f)
                f.TextBox1.Text = "MSFT"
                f.TextBox2.Text = "Close"
                f.RadioButton2.Checked = True
                ' Create with the frequency deselected shows the error and keeps the dialog open.
                f.ListBox1.ClearSelected()
                f.Button1.PerformClick()
                stayedOpen = f.Visible
                f.ListBox1.SelectedItem = "Monthly"
                ' The dates are read from the pickers, so the expected formula does not depend on
                ' their default values.
                start = f.DateTimePicker1.Value.ToShortDateString()
                [end] = f.DateTimePicker2.Value.ToShortDateString()
                f.Button1.PerformClick()
            End Sub)
        Assert.Equal("=RealtimeData(""MSFT"",""Last"")", Formula(1, 1))
        Assert.Equal("=HistoricalData(""MSFT"",""Close"",""" & start & """,""" & [end] & """,""Monthly"")", Formula(1, 2))
        Assert.True(stayedOpen)
        ' Two titles are returned, one for each opening of the builder.
        Assert.Equal(2, titles.Count)
    End Sub

    <Fact>
    Public Sub SearchFields_ListsFieldsOfTheClass_InsertsOne()
        ' The assertions show the dialog opening on the futures list for this asset class and
        ' inserting for the symbol IBM.
        m.currentAssetClass = "FUTURE"
        m.inputName = "IBM"
        Dim futures, index As List(Of String)
        Opened(Of SearchFundamentals)(Sub() RibbonHost.Click(m, "AdxRibbonButton1786"),
            Sub(f)
                futures = f.FieldsListBox.Items.Cast(Of String)().ToList()
                f.USindexButton.Checked = True
                index = f.FieldsListBox.Items.Cast(Of String)().ToList()
                f.USEquityButton.Checked = True
                f.FieldsListBox.SelectedItem = "industry"
                f.InsertButton.PerformClick()
            End Sub)
        ' The expected list is QuoteFutures' keys in sorted order, matching ListFields' OrderBy.
        Assert.Equal(QuoteFutures.Keys.Keys.OrderBy(Function(k) k), futures)
        ' A US index gets only the quote table, so "industry" is absent; US equity adds the
        ' fundamentals table, which makes "industry" selectable.
        Assert.DoesNotContain("industry", index)
        Assert.Equal("=RealtimeData(""IBM"",""industry"")", Formula(1, 1))
    End Sub

    <Fact>
    Public Sub About_ShowsVersion_VersionCheckTellsOncePerSessionWhenOlder()
        Assert.Equal({"ABOUT"}, Opened(Of Form)(Sub() RibbonHost.Click(m, "AdxRibbonButton538")))
        ' Version compares part by part, so 3.9 has minor 9 < 10 and counts as older than 3.10.
        Assert.Equal(New Version(3, 10, 0, 0), m.thisVersion)
        Dim saved = PortRTFutures.checkVersion("currentVersion")
        Try
            ' 3.9 is older than 3.10 by number, though not by text.
            PortRTFutures.checkVersion("currentVersion") = "3.9"
            Assert.Empty(Opened(Of Form)(Sub() RibbonHost.RaiseEvent(m, "NewWorkbook")))
            PortRTFutures.checkVersion("currentVersion") = "3.11"
            ' No message appears, although 3.11 is newer, because this module already ran its
            ' check on the first event.
            Assert.Empty(Opened(Of Form)(Sub() RibbonHost.RaiseEvent(m, "SheetActivate")))
            ' A freshly started module has versionChecked False again, so the next event checks
            ' anew.
            m = CType(RibbonHost.Start(), AddinModule)
            Assert.Equal({"NEW VERSION"}, Opened(Of Form)(Sub() RibbonHost.RaiseEvent(m, "WorkbookOpen")))
            ' The check already ran for this module, so the same event stays silent.
            Assert.Empty(Opened(Of Form)(Sub() RibbonHost.RaiseEvent(m, "WorkbookOpen")))
            ' An unreadable version is passed over without a throw.
            PortRTFutures.checkVersion("currentVersion") = "x"
            ' New Version("x") throws, and installerOfNewVersion swallows the exception, so no
            ' form opens.
            Assert.Empty(Opened(Of Form)(Sub() RibbonHost.RaiseEvent(RibbonHost.Start(), "NewWorkbook")))
        Finally
            ' The shared published version is restored, so other tests see the original value.
            PortRTFutures.checkVersion("currentVersion") = saved
        End Try
    End Sub
End Class

' The symbol labels, looked up in the stand-in data servers after sign-in.
<Collection("RibbonHost")>
Public Class SymbolLabelTests
    Implements IClassFixture(Of MelmeTor.Tests.ServersFixture)

    <Fact>
    Public Sub TypedSymbol_FillsLabelsFromTheData_AndDashesWhenLookupFails()
        Dim m As AddinModule = CType(RibbonHost.Start(), AddinModule)
        ' The user signs in first, so the lookups in changeText reach the fixture's data servers.
        User.CreateInstance(MelmeTor.Tests.ServersFixture.UserName, MelmeTor.Tests.ServersFixture.Password)
        RibbonHost.TypeText(m, "aapl")
        Assert.Equal({"Name: Apple Inc.", "Exchange: NASDAQ", "Industry: Computer Hardware"}, {m.AdxRibbonLabel3.Caption, m.AdxRibbonLabel5.Caption, m.AdxRibbonLabel4.Caption})
        RibbonHost.TypeText(m, "zzzz")
        ' An unknown symbol leaves every label at "--" and resets industry to "", since changeText
        ' clears it before the lookup.
        Assert.Equal({"Name: --", "Exchange: --", "Industry: --", ""}, {m.AdxRibbonLabel3.Caption, m.AdxRibbonLabel5.Caption, m.AdxRibbonLabel4.Caption, m.industry})
    End Sub
End Class
