Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Each handler here reads the Caption of its own button field, not of the control argument. A
    ''' handler copied for a new button needs both its Handles clause and its Caption reference
    ''' changed. If only the Handles clause changes, the new button inserts the old button's item.
    ''' </summary>
    Private Sub AdxRibbonButton305_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton305.OnClick
        ' The caption is read when the button is clicked and passed as the item to insert, so the
        ' text shown on the ribbon decides what goes into the sheet. Renaming this button's
        ' caption changes the inserted item with no other edit, and two buttons with the same
        ' caption insert the same item.
        CopyRealtime(AdxRibbonButton305.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The pressed argument is never read, and the fixed False below is not derived from it. If
    ''' this button were turned into a toggle, each click would make the same call whether the
    ''' button ended up pressed or released.
    ''' </summary>
    Private Sub AdxRibbonButton306_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton306.OnClick
        ' The last three arguments are the same constants in every handler in this file. The
        ' buttons differ only in their captions, so a button that needs other options needs its
        ' own call rather than a change here, which would affect only this one button.
        CopyRealtime(AdxRibbonButton306.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The method name plays no part in the wiring; only the Handles clause binds the event.
    ''' Renaming the Sub keeps the button working as long as that clause still names
    ''' AdxRibbonButton307.OnClick.
    ''' </summary>
    Private Sub AdxRibbonButton307_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton307.OnClick
        ' CopyRealtime runs inside the click callback itself, so the host waits for it to return
        ' before the ribbon responds again. Any slow work it does is felt on every button in this
        ' file.
        CopyRealtime(AdxRibbonButton307.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton308_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton308.OnClick
        ' No Try/Catch surrounds the call. An exception thrown by CopyRealtime leaves this handler
        ' and travels back to whatever raised the OnClick event, with nothing here to catch it.
        CopyRealtime(AdxRibbonButton308.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton309_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton309.OnClick
        ' The caption is forwarded exactly as stored. There is no trimming, no case change and no
        ' test for an empty or Nothing value, so a stray trailing space in a caption reaches
        ' CopyRealtime unchanged.
        CopyRealtime(AdxRibbonButton309.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Like every handler here this one is Private. It is reached only through the button's OnClick
    ''' event or from code inside AddinModule, and nothing outside the class can call it to insert
    ''' this item.
    ''' </summary>
    Private Sub AdxRibbonButton310_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton310.OnClick
        CopyRealtime(AdxRibbonButton310.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' For a WithEvents field, Visual Basic attaches this handler whenever the field is assigned a
    ''' button and detaches it from the previous one. Replacing the object held in
    ''' AdxRibbonButton311 therefore moves the click handling to the new button.
    ''' </summary>
    Private Sub AdxRibbonButton311_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton311.OnClick
        ' The field is read at the moment of the click. After such a replacement, the new button's
        ' Caption is what gets passed.
        CopyRealtime(AdxRibbonButton311.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton312_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton312.OnClick
        CopyRealtime(AdxRibbonButton312.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' If a second method also lists AdxRibbonButton313.OnClick in its Handles clause, both methods
    ''' run on one click. CopyRealtime can then be called twice for the same item.
    ''' </summary>
    Private Sub AdxRibbonButton313_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton313.OnClick
        CopyRealtime(AdxRibbonButton313.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton314_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton314.OnClick
        ' The handler keeps no flag, lock or counter between clicks. Two quick clicks on this
        ' button make two separate calls with the same caption.
        CopyRealtime(AdxRibbonButton314.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton315_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton315.OnClick
        ' The call stands as a statement, so any value CopyRealtime might return is dropped. This
        ' handler has no way to see whether the insert worked.
        CopyRealtime(AdxRibbonButton315.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton316_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton316.OnClick
        CopyRealtime(AdxRibbonButton316.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton317_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton317.OnClick
        ' No handler in this file sets a field or other state of its own; each only reads a
        ' Caption. Whatever CopyRealtime changes is the whole effect of a click.
        CopyRealtime(AdxRibbonButton317.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton318_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton318.OnClick
        CopyRealtime(AdxRibbonButton318.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton319_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton319.OnClick
        CopyRealtime(AdxRibbonButton319.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton320_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton320.OnClick
        CopyRealtime(AdxRibbonButton320.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton321_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton321.OnClick
        CopyRealtime(AdxRibbonButton321.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton322_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton322.OnClick
        CopyRealtime(AdxRibbonButton322.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton323_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton323.OnClick
        CopyRealtime(AdxRibbonButton323.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton324_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton324.OnClick
        CopyRealtime(AdxRibbonButton324.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton325_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton325.OnClick
        ' Because the class is declared Partial, every handler name must be unique across all
        ' declarations of AddinModule. A handler copied and left with its old name fails to build.
        CopyRealtime(AdxRibbonButton325.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton326_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton326.OnClick
        CopyRealtime(AdxRibbonButton326.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton327_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton327.OnClick
        CopyRealtime(AdxRibbonButton327.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton328_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton328.OnClick
        CopyRealtime(AdxRibbonButton328.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton329_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton329.OnClick
        CopyRealtime(AdxRibbonButton329.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton330_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton330.OnClick
        CopyRealtime(AdxRibbonButton330.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton331_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton331.OnClick
        CopyRealtime(AdxRibbonButton331.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton332_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton332.OnClick
        CopyRealtime(AdxRibbonButton332.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton333_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton333.OnClick
        CopyRealtime(AdxRibbonButton333.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton334_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton334.OnClick
        CopyRealtime(AdxRibbonButton334.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton335_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton335.OnClick
        CopyRealtime(AdxRibbonButton335.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton336_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton336.OnClick
        CopyRealtime(AdxRibbonButton336.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton337_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton337.OnClick
        CopyRealtime(AdxRibbonButton337.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton338_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton338.OnClick
        CopyRealtime(AdxRibbonButton338.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton339_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton339.OnClick
        CopyRealtime(AdxRibbonButton339.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The number in a button's name plays no part in what is inserted. Only the Caption passed
    ''' below does, so the jump in numbering at this point changes nothing about behaviour.
    ''' </summary>
    Private Sub AdxRibbonButton822_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton822.OnClick
        CopyRealtime(AdxRibbonButton822.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton983_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton983.OnClick
        CopyRealtime(AdxRibbonButton983.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton996_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton996.OnClick
        ' Apart from Caption, nothing about the button is read before the call. This includes
        ' whether it is enabled or visible, so the handler depends on the host raising OnClick
        ' only for a button the user could actually click.
        CopyRealtime(AdxRibbonButton996.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton998_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton998.OnClick
        CopyRealtime(AdxRibbonButton998.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' This handler follows the same pattern as the ones above. The inserted item comes from this
    ''' button's current Caption, and the three trailing arguments stay fixed.
    ''' </summary>
    Private Sub AdxRibbonButton1185_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1185.OnClick
        CopyRealtime(AdxRibbonButton1185.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1186_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1186.OnClick
        CopyRealtime(AdxRibbonButton1186.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1187_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1187.OnClick
        CopyRealtime(AdxRibbonButton1187.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1188_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1188.OnClick
        CopyRealtime(AdxRibbonButton1188.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1189_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1189.OnClick
        CopyRealtime(AdxRibbonButton1189.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1190_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1190.OnClick
        ' The sender is received as Object and is never cast or compared. The handler does not
        ' confirm that the click came from AdxRibbonButton1190; the Handles clause is the only
        ' link between the two.
        CopyRealtime(AdxRibbonButton1190.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1191_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1191.OnClick
        CopyRealtime(AdxRibbonButton1191.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1192_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1192.OnClick
        CopyRealtime(AdxRibbonButton1192.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1193_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1193.OnClick
        CopyRealtime(AdxRibbonButton1193.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1194_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1194.OnClick
        CopyRealtime(AdxRibbonButton1194.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1195_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1195.OnClick
        CopyRealtime(AdxRibbonButton1195.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1196_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1196.OnClick
        CopyRealtime(AdxRibbonButton1196.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1197_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1197.OnClick
        CopyRealtime(AdxRibbonButton1197.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1198_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1198.OnClick
        CopyRealtime(AdxRibbonButton1198.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1199_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1199.OnClick
        CopyRealtime(AdxRibbonButton1199.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1200_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1200.OnClick
        CopyRealtime(AdxRibbonButton1200.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1201_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1201.OnClick
        CopyRealtime(AdxRibbonButton1201.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1202_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1202.OnClick
        CopyRealtime(AdxRibbonButton1202.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1203_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1203.OnClick
        CopyRealtime(AdxRibbonButton1203.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1204_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1204.OnClick
        CopyRealtime(AdxRibbonButton1204.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1205_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1205.OnClick
        CopyRealtime(AdxRibbonButton1205.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1206_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1206.OnClick
        CopyRealtime(AdxRibbonButton1206.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1207_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1207.OnClick
        CopyRealtime(AdxRibbonButton1207.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Handles ties this method to the AdxRibbonButton1210 field, which must be declared
    ''' WithEvents. If that field is renamed or removed, this clause must change with it or the
    ''' build fails. If the clause is dropped, the button stays on the ribbon but does nothing when
    ''' clicked.
    ''' </summary>
    Private Sub AdxRibbonButton1210_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1210.OnClick
        CopyRealtime(AdxRibbonButton1210.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1211_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1211.OnClick
        CopyRealtime(AdxRibbonButton1211.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1212_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1212.OnClick
        CopyRealtime(AdxRibbonButton1212.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1213_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1213.OnClick
        CopyRealtime(AdxRibbonButton1213.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1214_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1214.OnClick
        CopyRealtime(AdxRibbonButton1214.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1215_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1215.OnClick
        CopyRealtime(AdxRibbonButton1215.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1216_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1216.OnClick
        CopyRealtime(AdxRibbonButton1216.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1217_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1217.OnClick
        CopyRealtime(AdxRibbonButton1217.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1218_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1218.OnClick
        CopyRealtime(AdxRibbonButton1218.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1219_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1219.OnClick
        CopyRealtime(AdxRibbonButton1219.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1220_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1220.OnClick
        CopyRealtime(AdxRibbonButton1220.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1221_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1221.OnClick
        ' The control argument is not used either. The same body would make the same call no
        ' matter which ribbon or window the click arrived from.
        CopyRealtime(AdxRibbonButton1221.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1222_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1222.OnClick
        CopyRealtime(AdxRibbonButton1222.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1223_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1223.OnClick
        CopyRealtime(AdxRibbonButton1223.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1224_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1224.OnClick
        CopyRealtime(AdxRibbonButton1224.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1225_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1225.OnClick
        CopyRealtime(AdxRibbonButton1225.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1226_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1226.OnClick
        CopyRealtime(AdxRibbonButton1226.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1227_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1227.OnClick
        CopyRealtime(AdxRibbonButton1227.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1228_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1228.OnClick
        CopyRealtime(AdxRibbonButton1228.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1229_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1229.OnClick
        CopyRealtime(AdxRibbonButton1229.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1230_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1230.OnClick
        CopyRealtime(AdxRibbonButton1230.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1231_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1231.OnClick
        CopyRealtime(AdxRibbonButton1231.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1232_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1232.OnClick
        CopyRealtime(AdxRibbonButton1232.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1233_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1233.OnClick
        CopyRealtime(AdxRibbonButton1233.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1234_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1234.OnClick
        CopyRealtime(AdxRibbonButton1234.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1235_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1235.OnClick
        CopyRealtime(AdxRibbonButton1235.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1236_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1236.OnClick
        CopyRealtime(AdxRibbonButton1236.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1237_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1237.OnClick
        CopyRealtime(AdxRibbonButton1237.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1238_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1238.OnClick
        CopyRealtime(AdxRibbonButton1238.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1239_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1239.OnClick
        CopyRealtime(AdxRibbonButton1239.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1240_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1240.OnClick
        ' The first argument is evaluated before CopyRealtime starts. The caption value handed
        ' over is the one the field held at that instant, even if the caption is changed while the
        ' call is running.
        CopyRealtime(AdxRibbonButton1240.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1241_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1241.OnClick
        CopyRealtime(AdxRibbonButton1241.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1242_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1242.OnClick
        CopyRealtime(AdxRibbonButton1242.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1243_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1243.OnClick
        CopyRealtime(AdxRibbonButton1243.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1244_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1244.OnClick
        CopyRealtime(AdxRibbonButton1244.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1245_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1245.OnClick
        CopyRealtime(AdxRibbonButton1245.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1246_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1246.OnClick
        CopyRealtime(AdxRibbonButton1246.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1247_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1247.OnClick
        CopyRealtime(AdxRibbonButton1247.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1248_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1248.OnClick
        CopyRealtime(AdxRibbonButton1248.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1249_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1249.OnClick
        CopyRealtime(AdxRibbonButton1249.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1250_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1250.OnClick
        CopyRealtime(AdxRibbonButton1250.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1251_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1251.OnClick
        CopyRealtime(AdxRibbonButton1251.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1252_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1252.OnClick
        CopyRealtime(AdxRibbonButton1252.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1253_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1253.OnClick
        CopyRealtime(AdxRibbonButton1253.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1254_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1254.OnClick
        CopyRealtime(AdxRibbonButton1254.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1255_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1255.OnClick
        CopyRealtime(AdxRibbonButton1255.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1256_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1256.OnClick
        CopyRealtime(AdxRibbonButton1256.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1257_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1257.OnClick
        CopyRealtime(AdxRibbonButton1257.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1258_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1258.OnClick
        CopyRealtime(AdxRibbonButton1258.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1259_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1259.OnClick
        CopyRealtime(AdxRibbonButton1259.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1260_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1260.OnClick
        ' Handles can name only a field declared WithEvents in this class or in a base class.
        ' Moving AdxRibbonButton1260 to another class would leave this clause with nothing to bind
        ' to.
        CopyRealtime(AdxRibbonButton1260.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1261_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1261.OnClick
        CopyRealtime(AdxRibbonButton1261.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1262_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1262.OnClick
        CopyRealtime(AdxRibbonButton1262.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1263_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1263.OnClick
        CopyRealtime(AdxRibbonButton1263.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1264_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1264.OnClick
        CopyRealtime(AdxRibbonButton1264.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1265_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1265.OnClick
        CopyRealtime(AdxRibbonButton1265.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1266_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1266.OnClick
        CopyRealtime(AdxRibbonButton1266.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1267_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1267.OnClick
        CopyRealtime(AdxRibbonButton1267.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1268_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1268.OnClick
        CopyRealtime(AdxRibbonButton1268.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1269_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1269.OnClick
        CopyRealtime(AdxRibbonButton1269.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1270_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1270.OnClick
        CopyRealtime(AdxRibbonButton1270.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1271_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1271.OnClick
        CopyRealtime(AdxRibbonButton1271.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1272_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1272.OnClick
        CopyRealtime(AdxRibbonButton1272.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1273_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1273.OnClick
        CopyRealtime(AdxRibbonButton1273.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1274_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1274.OnClick
        CopyRealtime(AdxRibbonButton1274.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1275_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1275.OnClick
        CopyRealtime(AdxRibbonButton1275.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1276_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1276.OnClick
        CopyRealtime(AdxRibbonButton1276.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1277_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1277.OnClick
        CopyRealtime(AdxRibbonButton1277.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1278_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1278.OnClick
        CopyRealtime(AdxRibbonButton1278.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1279_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1279.OnClick
        CopyRealtime(AdxRibbonButton1279.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1280_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1280.OnClick
        ' A disabled or hidden button raises no click, so this call does not run. Disabling or
        ' hiding a button withholds its item without any change to this handler.
        CopyRealtime(AdxRibbonButton1280.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1281_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1281.OnClick
        CopyRealtime(AdxRibbonButton1281.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1282_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1282.OnClick
        CopyRealtime(AdxRibbonButton1282.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1283_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1283.OnClick
        CopyRealtime(AdxRibbonButton1283.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1284_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1284.OnClick
        CopyRealtime(AdxRibbonButton1284.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1285_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1285.OnClick
        CopyRealtime(AdxRibbonButton1285.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1286_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1286.OnClick
        CopyRealtime(AdxRibbonButton1286.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1287_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1287.OnClick
        CopyRealtime(AdxRibbonButton1287.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1288_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1288.OnClick
        CopyRealtime(AdxRibbonButton1288.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1289_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1289.OnClick
        CopyRealtime(AdxRibbonButton1289.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1290_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1290.OnClick
        CopyRealtime(AdxRibbonButton1290.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1291_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1291.OnClick
        CopyRealtime(AdxRibbonButton1291.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1292_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1292.OnClick
        CopyRealtime(AdxRibbonButton1292.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1293_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1293.OnClick
        CopyRealtime(AdxRibbonButton1293.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1294_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1294.OnClick
        CopyRealtime(AdxRibbonButton1294.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1295_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1295.OnClick
        ' This handler's whole behaviour is one call built from this button's own Caption and the
        ' same three fixed values. Only the name in the Handles clause and the name in front of
        ' Caption set it apart from its neighbours.
        CopyRealtime(AdxRibbonButton1295.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1296_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1296.OnClick
        CopyRealtime(AdxRibbonButton1296.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1297_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1297.OnClick
        CopyRealtime(AdxRibbonButton1297.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1298_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1298.OnClick
        CopyRealtime(AdxRibbonButton1298.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' A new field button added after this one needs its own handler in this same form: a Handles
    ''' clause for the new field and a call that passes that field's Caption with the same three
    ''' trailing arguments.
    ''' </summary>
    Private Sub AdxRibbonButton1299_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1299.OnClick
        ' Nothing runs after the call. Whatever CopyRealtime leaves behind is what the user sees
        ' once the click returns.
        CopyRealtime(AdxRibbonButton1299.Caption, "", False, "")
    End Sub

End Class
