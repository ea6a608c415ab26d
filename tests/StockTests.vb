Imports DevExpress.XtraBars
Imports SelnoNix

''' <summary>Product, stock and tag jobs run from the ribbon as a user runs them.</summary>
Public Class StockTests

    ''' <summary>
    ''' The company is restored once per test run, on the first read of Value, and every test here
    ''' shares it. That is why tests check for existing rows before inserting and use their own
    ''' product names and tag numbers.
    ''' </summary>
    Private Shared ReadOnly company As New Lazy(Of String)(Function() SqlStandIn.NewCompany("STOCK6"))

    Private Shared Function Login() As MAINFORM
        ' Dialogs.Clear runs before every login, so each test starts from Dialogs as cleared
        ' rather than as an earlier test left it.
        Dialogs.Clear()
        Return Session.Login(company.Value, "ADMIN", "admin")
    End Function

    ''' <summary>A click on a button or a clickable label, as the mouse gives it.</summary>
    Private Shared Sub Press(c As Control)
        ' Calls the protected Control.OnClick through reflection, which raises Click as a mouse
        ' click would. It works on any Control, including clickable labels, while PerformClick
        ' exists only on button controls.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        App.Pump()
    End Sub

    Private Shared Sub CloseChildren(main As MAINFORM)
        ' ToList copies the children first, because closing a child takes it out of MdiChildren
        ' while the loop is walking it.
        For Each f In main.MdiChildren.ToList()
            f.Close()
        Next
        App.Pump()
    End Sub

    ''' <summary>Section, counter and unit the product jobs need, made through their own masters.</summary>
    Private Shared Sub MakeMasters(main As MAINFORM)
        ' Runs its work once per company. If COUNTER 1 already exists, all the masters are taken
        ' as made, so a later test calling this adds nothing.
        If CInt(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Location Where Name='COUNTER 1'")) > 0 Then Return
        App.Click(main.PR_LOCATION_UPDATE)
        Dim loc = main.MdiChildren.OfType(Of frmLocation)().Single()
        ' Each OnDialog handler is given before the Press that opens its form: BTNSECTION for the
        ' section, and BTNCOUNTER once for each counter.
        Dialogs.OnDialog(Of MASTER_SECTION)(
            Sub(f)
                ' Section SHOWROOM of type GOLD, the pair that
                ' Location_update_makes_section_and_counter looks for through the join.
                f.Typetxt.Text = "GOLD"
                f.NameTxt.Text = "SHOWROOM"
                Press(f.BTNSave)
                f.Close()
            End Sub)
        Press(loc.BTNSECTION)
        Dialogs.OnDialog(Of MASTER_LOCATION)(
            Sub(f)
                f.Sectiontxt.Text = "SHOWROOM"
                f.NameTxt.Text = "COUNTER 1"
                f.Shortnametxt.Text = "C1"
                Press(f.BTNSave)
                f.Close()
            End Sub)
        Press(loc.BTNCOUNTER)
        Dialogs.OnDialog(Of MASTER_LOCATION)(
            Sub(f)
                f.Sectiontxt.Text = "SHOWROOM"
                f.NameTxt.Text = "COUNTER 2"
                f.Shortnametxt.Text = "C2"
                Press(f.BTNSave)
                f.Close()
            End Sub)
        ' The second counter press is answered by the second MASTER_LOCATION handler, which makes
        ' COUNTER 2. The location and tally tests move tags into that counter.
        Press(loc.BTNCOUNTER)
        CloseChildren(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        ' Unit GMS with quantity 1, the unit every product made in these tests names.
        Dialogs.OnDialog(Of MASTER_Unit)(
            Sub(f)
                f.NameTxt.Text = "GMS"
                f.RateTxt.Text = "1"
                Press(f.BTNSave)
                f.Close()
            End Sub)
        ' Pressing SimpleButton1 on the product master brings up the MASTER_Unit form handled just
        ' above.
        Press(pm.SimpleButton1)
        CloseChildren(main)
    End Sub

    <Fact>
    Public Sub Location_update_makes_section_and_counter()
        Dim main = Login()
        MakeMasters(main)
        ' The count joins the location to its section by ID, so a counter stored without its
        ' SHOWROOM section gives 0 here.
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Location L Join Master_Section S On S.ID=L.Section Where L.Name='COUNTER 1' And S.Name='SHOWROOM' And S.Type='GOLD'")))
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Unit Where Name='GMS' And Qty=1")))
    End Sub

    <Fact>
    Public Sub Unit_saved_again_with_a_new_quantity_stays_one_unit()
        Dim main = Login()
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        Dialogs.OnDialog(Of MASTER_Unit)(
            Sub(f)
                f.NameTxt.Text = "BOX"
                f.RateTxt.Text = "1"
                Press(f.BTNSave)
                ' The unit just saved is still on the form; its quantity is corrected and saved again.
                f.RateTxt.Text = "12"
                ' The second save comes from the same open form, so a row count of 1 below shows
                ' the save updated BOX instead of adding a second row.
                Press(f.BTNSave)
                f.Close()
            End Sub)
        Press(pm.SimpleButton1)
        CloseChildren(main)
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Unit Where Name='BOX'")))
        ' The stored quantity is 12, the value from the second save.
        Assert.Equal(12D, CDec(SqlStandIn.Scalar(company.Value, "Select Qty From Master_Unit Where Name='BOX'")))
    End Sub

    <Fact>
    Public Sub Stock_analysis_refreshes_and_previews_the_pivot()
        Dim main = Login()
        App.Click(main.PR_STOCK_ANALYSIS)
        Dim sa = main.MdiChildren.OfType(Of frmStockAnalysis_V)().Single()
        Press(sa.BTNRefresh)
        ' The forms open before the preview are recorded, so the preview window is found as the
        ' only new open form.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Press(sa.BTNPreview)
        Dim preview = Application.OpenForms.Cast(Of Form)().Except(before).ToList()
        ' The row count is read before the children close, while the dataset is still on the form.
        Dim rows = sa.TorlarelStockDataSet1.Tables("Torlarel_Stocksummary").Rows.Count
        For Each f In preview
            f.Close()
        Next
        CloseChildren(main)
        Assert.Single(preview)
        ' The pivot's table holds as many rows as Torlarel_Stocksummary has in the database, so
        ' the refresh loads every row.
        Assert.Equal(CInt(SqlStandIn.Scalar(company.Value, "Select Count(*) From Torlarel_Stocksummary")), rows)
    End Sub

    <Fact>
    Public Sub Tag_entry_saves_the_tag_in_the_batch_list()
        Dim main = Login()
        Dim db = company.Value
        ' TAGRING is inserted with SQL only when it is absent, because the shared company keeps it
        ' from any earlier test; SaveTag does the same.
        If CInt(SqlStandIn.Scalar(db, "Select Count(*) From Master_Product Where Name='TAGRING'")) = 0 Then
            SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,Parent,ISGroup,Type,Company,Prefix,Wholesale) Values('TAGRING','GOLD',0,'GOLD',1,'TR',0)")
        End If
        App.Click(main.PR_TAG_ENTRY)
        Dim tag = main.MdiChildren.OfType(Of frmTagEntry_II)().Single()
        tag.Productname.Text = "TAGRING"
        tag.Purity.Text = "22K"
        tag.TagNo.Text = "TR901"
        tag.Pieces.Text = "1"
        tag.GrsWeight.Text = "4.5"
        Dim shown As String = Nothing
        ' The handler records the box's text and presses OK to dismiss it.
        Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                             shown = m.Label1.Text
                                             m.OK.PerformClick()
                                         End Sub)
        Press(tag.BTNSave)
        CloseChildren(main)
        Assert.Equal("Stored Successfully", shown)
        ' The tag row must point to TAGRING as its product and to the 22K group as its purity,
        ' with weight 4.5 and an opening stock of one piece.
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList B Join Master_Product P On P.ID=B.Product Join Master_Group G On G.ID=B.Purity Where B.BatchNo='TR901' And P.Name='TAGRING' And G.Name='22K' And B.BWeight=4.5 And B.OpeningStock=1")))
        ' A silver and a gold sized product, each tagged in size 7 and style PLAIN (sub item tag prefix on, so the tag
        ' form takes the product's type): each tag keeps its own product's style and its own type's size, and so does the
        ' gold tag when the product master's tag search opens it in the older tag form and saves it again.
        MakeMasters(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        ' Each entry is type|name, split at the bar: "Gold|TS BAND" gives type Gold and name TS
        ' BAND. One frmProduct handler and one MPGroup press are made for each entry.
        For Each p In {"Silver|TS ANKLET", "Gold|TS BAND"}
            Dialogs.OnDialog(Of frmProduct)(Sub(f)
                                                f.TypeTxt.Text = p.Split("|"c)(0)
                                                f.NameTxt.Text = p.Split("|"c)(1)
                                                f.UnitTxt.Text = "GMS"
                                                f.Stocklocationtxt.Text = "COUNTER 1"
                                                f.Sizestockchk.Text = "YES"
                                                Press(f.BTNSave)
                                            End Sub)
            Press(pm.MPGroup)
        Next
        CloseChildren(main)
        ' Reads a tag back as product/size type/style product. "TS BAND/Gold/TS BAND" means the
        ' tag is on TS BAND, its size row is of type Gold, and its style row belongs to TS BAND.
        Dim kept = Function(tagNo As String) CStr(SqlStandIn.Scalar(db, "Select P.Name+'/'+S.Type+'/'+(Select Name From Master_Product Where ID=Y.Product) From Master_BatchList B Join Master_Product P On P.ID=B.Product Join Master_Size S On S.ID=B.Size Join Master_Style Y On Y.ID=B.Style Where B.BatchNo='" & tagNo & "'"))
        Dim updated As String = Nothing
        ' The prefix is turned on before the tag forms open and turned off again in the Finally,
        ' so a failure does not leave the shared company's option on for other tests.
        SubItemTagPrefix(main, CheckState.Checked)
        Try
            ' Each entry is product|tag number, split at the bar like the product list above.
            For Each p In {"TS ANKLET|TSA1", "TS BAND|TSB1"}
                App.Click(main.PR_TAG_ENTRY)
                Dim t = main.MdiChildren.OfType(Of frmTagEntry_II)().Single()
                t.Productname.Text = p.Split("|"c)(0)
                t.Purity.Text = "22K"
                t.TagNo.Text = p.Split("|"c)(1)
                t.Pieces.Text = "1"
                t.GrsWeight.Text = "3"
                t.Size.Text = "7"
                t.Style.Text = "PLAIN"
                ' The save's message box is dismissed with OK, without its text being read.
                Dialogs.OnDialog(Of Message_Box)(Sub(m) m.OK.PerformClick())
                Press(t.BTNSave)
                CloseChildren(main)
            Next
            Assert.Equal("TS ANKLET/Silver/TS ANKLET", kept("TSA1"))
            Assert.Equal("TS BAND/Gold/TS BAND", kept("TSB1"))
            App.Click(main.PR_PRODUCT_MASTER)
            pm = main.MdiChildren.OfType(Of Master_Product)().Single()
            ' The search gets TSB1 and an Enter key through the protected OnKeyDown. The
            ' frmTagEntry handler after it is given before SimpleButton2 is pressed, and it takes
            ' the older tag form that follows the search.
            Dialogs.OnDialog(Of frmSEARCHDIALOG)(Sub(s)
                                                     s.SEARCHTXT.Text = "TSB1"
                                                     App.Pump()
                                                     GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(s.SEARCHTXT, {New KeyEventArgs(Keys.Enter)})
                                                 End Sub)
            Dialogs.OnDialog(Of frmTagEntry)(Sub(t)
                                                 Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                                                                      updated = m.Label1.Text
                                                                                      m.OK.PerformClick()
                                                                                  End Sub)
                                                 Press(t.BTNSave)
                                                 ' The form is closed only if saving left it open.
                                                 If t.Visible Then t.Close()
                                             End Sub)
            Press(pm.SimpleButton2)
            CloseChildren(main)
        Finally
            SubItemTagPrefix(main, CheckState.Unchecked)
        End Try
        ' This is checked again after the older form's save, so that save must keep the Gold size
        ' and the tag's own style.
        Assert.Equal("TS BAND/Gold/TS BAND", kept("TSB1"))
        Assert.Equal("Update Successfully", updated)
    End Sub

    ''' <summary>Sets General Options' sub item tag prefix, as the user does from its window.</summary>
    Private Shared Sub SubItemTagPrefix(main As MAINFORM, state As CheckState)
        ' The answer to the Stored Successfully box is set up before the options window opens and
        ' saves.
        Dialogs.Answer("Stored Successfully", "OK")
        Dialogs.OnDialog(Of frmGENERALOPTION)(Sub(f)
                                                  ' The check state is set before the prefix button is
                                                  ' pressed.
                                                  f.CHK_SUB_ITEM_BASIS_TAG_PREFIX.CheckState = state
                                                  Press(f.BTN_SUB_ITEM_BASIS_TAG_PREFIX)
                                                  f.Close()
                                              End Sub)
        ' The menu click opens frmGENERALOPTION, which the handler given above fills and closes.
        App.Click(main.Menu_GeneralOption)
    End Sub


    ''' <summary>A tag of a piece-priced product (its price type taken on picking it, with General Options' sub item
    ''' tag prefix on) saved with no rate is refused and not stored.</summary>
    <Fact>
    Public Sub Tag_entry_refuses_a_piece_priced_tag_without_a_rate()
        Dim main = Login()
        Dim db = company.Value
        MakeMasters(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        ' Fill shared by the group and the product: GMS, GST 3%, COUNTER 1 and price type Piece
        ' Wise Rate, then saved with BTNSave.
        Dim fill = Sub(f As frmProduct, name As String)
                       f.NameTxt.Text = name
                       f.UnitTxt.Text = "GMS"
                       f.TaxTxt.Text = "GST 3%"
                       f.Stocklocationtxt.Text = "COUNTER 1"
                       f.Pricetypetxt.Text = "Piece Wise Rate"
                       Press(f.BTNSave)
                   End Sub
        ' The group X5 COINS of type Gold is made first, from MPGroup.
        Dialogs.OnDialog(Of frmProduct)(Sub(f)
                                            f.TypeTxt.Text = "Gold"
                                            fill(f, "X5 COINS")
                                        End Sub)
        Press(pm.MPGroup)
        ' The search for X5 COINS and the product form after it are both given before
        ' BTN_Newproduct is pressed, so the new product X5 COIN is made under that group.
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(
            Sub(s)
                s.SEARCHTXT.Text = "X5 COINS"
                App.Pump()
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(s.SEARCHTXT, {New KeyEventArgs(Keys.Enter)})
            End Sub)
        Dialogs.OnDialog(Of frmProduct)(Sub(f) fill(f, "X5 COIN"))
        Press(pm.BTN_Newproduct)
        CloseChildren(main)
        ' The prefix is on only for the tag entry below and is turned off again in the Finally.
        SubItemTagPrefix(main, CheckState.Checked)
        Dim shown As String = Nothing
        Try
            App.Click(main.PR_TAG_ENTRY)
            Dim tag = main.MdiChildren.OfType(Of frmTagEntry_II)().Single()
            tag.Productname.Text = "X5 COIN"
            tag.Purity.Text = "22K"
            tag.TagNo.Text = "TR881"
            ' No gross weight and no rate are typed, so the save has only pieces for a product
            ' priced per piece.
            tag.Pieces.Text = "1"
            Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                                 shown = m.Label1.Text
                                                 m.OK.PerformClick()
                                             End Sub)
            Press(tag.BTNSave)
            CloseChildren(main)
        Finally
            SubItemTagPrefix(main, CheckState.Unchecked)
        End Try
        ' The save is refused with Rate Missing, and no batch row with TR881 exists.
        Assert.Equal("Rate Missing", shown)
        Assert.Equal(0L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList Where BatchNo='TR881'")))
    End Sub
    ''' <summary>The lot form takes stones and diamonds, given in carats (5 to the gram), off the gross weight.</summary>
    <Theory>
    <InlineData("10", "0.5", "5", "8.9")>
    <InlineData("12.345", "2.5", "0", "11.845")>
    <InlineData("8", "0", "2.5", "7.5")>
    Public Sub Lot_entry_net_weight_takes_carats_off_the_gross(gross As String, stone As String, diamond As String, net As String)
        Dim main = Login()
        App.Click(main.PR_LOT_ENTRY)
        Dim lot = main.MdiChildren.OfType(Of frmLOTENTRY)().Single()
        ' Both units are read off the new form before anything is typed; CARAT/CARAT is expected.
        Dim unit = lot.DdUnit.Text & "/" & lot.StUnit.Text
        ' A new lot form shows one more than the rows in Master_LotEntry: with 3 lots saved it
        ' shows 4.
        Dim lotNo = lot.LotNo.Text
        ' Net weight is gross less (stone + diamond) / 5. With 10, 0.5 and 5 that is 10 - 5.5 / 5
        ' = 8.9; with 12.345, 2.5 and 0 it is 11.845; with 8, 0 and 2.5 it is 7.5.
        lot.GrsWeight.Text = gross
        lot.StWt.Text = stone
        lot.DdWT.Text = diamond
        ' Read straight after typing, with no button pressed.
        Dim result = lot.Netweight.Text
        CloseChildren(main)
        Assert.Equal("CARAT/CARAT", unit)
        Assert.Equal((CInt(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_LotEntry")) + 1).ToString, lotNo)
        ' Compared as decimals, so "8.9" and "8.900" count as equal.
        Assert.Equal(CDec(net), CDec(result))
    End Sub

    ''' <summary>Product master's wastage table: its selector strip shows its boxes whole, picks an item, and Add New adds its slab.</summary>
    <Fact>
    Public Sub Wastage_table_selector_picks_an_item_and_adds_its_slab()
        Dim main = Login()
        MakeMasters(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        ' Group WT CHAINS under category GOLD ORNAMENTS, the values the table form's selectors are
        ' set to below.
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                f.TypeTxt.Text = "Gold"
                f.CategoryTxt.Text = "GOLD ORNAMENTS"
                f.NameTxt.Text = "WT CHAINS"
                f.UnitTxt.Text = "GMS"
                f.TaxTxt.Text = "GST 3%"
                f.Stocklocationtxt.Text = "COUNTER 1"
                Press(f.BTNSave)
            End Sub)
        Press(pm.MPGroup)
        Dim shown As New List(Of Boolean)
        Dim slabs = -1
        Dialogs.OnDialog(Of MASTER_TABLEFORMAT)(
            Sub(f)
                Try
                    ' Screen rectangle of the selector strip. For each of the three combo boxes, a
                    ' True is added if the box lies wholly inside it.
                    Dim strip = f.GroupControl2.RectangleToScreen(f.GroupControl2.ClientRectangle)
                    shown.AddRange({f.Itemtype, f.Itemcategory, f.Itemname}.Select(Function(c) strip.Contains(c.RectangleToScreen(c.ClientRectangle))))
                    ' Item type is picked by index 0, then category and item by their text.
                    f.Itemtype.SelectedIndex = 0
                    f.Itemcategory.SelectedItem = "GOLD ORNAMENTS"
                    f.Itemname.SelectedItem = "WT CHAINS"
                    ' Add New is the button at the start of the table's header, clicked where no other control covers it.
                    f.GC.Refresh()
                    ' The point (20, 10) in the table's client area, near its top-left. True is
                    ' added if no child control sits there, and then the point is clicked through
                    ' the protected OnMouseClick.
                    Dim at As New Drawing.Point(20, 10)
                    shown.Add(f.GC.GetChildAtPoint(at) Is Nothing)
                    GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.GC, {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
                    ' Rows in the slab grid after the click; 1 means Add New added one slab.
                    slabs = f.GV.Rows.Count
                Finally
                    ' Closed in the Finally, so a failure inside does not leave the table form
                    ' open.
                    f.Close()
                End Try
            End Sub)
        ' BTN_Table opens MASTER_TABLEFORMAT, which the handler above fills.
        Press(pm.BTN_Table)
        CloseChildren(main)
        ' Three Trues for the boxes inside the strip, and a fourth for the clear click point.
        Assert.Equal({True, True, True, True}, shown)
        Assert.Equal(1, slabs)
        ' The slab stored for WT CHAINS has WeightTo 1.
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_WMTable W Join Master_Product P On P.ID=W.Product Where P.Name='WT CHAINS' And W.WeightTo=1")))
    End Sub

    ''' <summary>Product master: a group, then a sized product in it with its unit, made through frmProduct; the grid reloads.</summary>
    <Fact>
    Public Sub Product_master_new_product_with_size_and_unit()
        Dim main = Login()
        MakeMasters(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        ' Fields shared by the group and the product; here each caller presses BTNSave itself, so
        ' the product can set Sizestockchk first.
        Dim fill = Sub(f As frmProduct, name As String)
                       f.NameTxt.Text = name
                       f.UnitTxt.Text = "GMS"
                       f.TaxTxt.Text = "GST 3%"
                       f.Stocklocationtxt.Text = "COUNTER 1"
                   End Sub
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                f.TypeTxt.Text = "Gold"
                fill(f, "X3 RINGS")
                Press(f.BTNSave)
            End Sub)
        Press(pm.MPGroup)
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(
            Sub(s)
                s.SEARCHTXT.Text = "X3 RINGS"
                App.Pump()
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(s.SEARCHTXT, {New KeyEventArgs(Keys.Enter)})
            End Sub)
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                ' Sized product X3 RING SMALL, under the X3 RINGS group picked by the search
                ' above.
                fill(f, "X3 RING SMALL")
                f.Sizestockchk.Text = "YES"
                Press(f.BTNSave)
            End Sub)
        Press(pm.BTN_Newproduct)
        CloseChildren(main)
        ' No recorded message may say that something cannot be found.
        Assert.DoesNotContain(Dialogs.Messages, Function(m) m.Contains("cannot be found"))
        ' The parent is stored as the group's name, the unit is joined by ID to GMS, and the type
        ' is Gold.
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Product P Join Master_Unit U On U.ID=P.Unit Where P.Name='X3 RING SMALL' And P.Parent='X3 RINGS' And P.Size='YES' And U.Name='GMS' And P.Type='Gold'")))
    End Sub

    ''' <summary>A one-piece tag saved through tag entry, as Tag_entry_saves_the_tag_in_the_batch_list does.</summary>
    Private Shared Sub SaveTag(main As MAINFORM, db As String, tagNo As String, weight As String)
        ' The same guarded insert as in Tag_entry_saves_the_tag_in_the_batch_list, run only while
        ' TAGRING is absent.
        If CInt(SqlStandIn.Scalar(db, "Select Count(*) From Master_Product Where Name='TAGRING'")) = 0 Then
            SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,Parent,ISGroup,Type,Company,Prefix,Wholesale) Values('TAGRING','GOLD',0,'GOLD',1,'TR',0)")
        End If
        App.Click(main.PR_TAG_ENTRY)
        Dim tag = main.MdiChildren.OfType(Of frmTagEntry_II)().Single()
        tag.Productname.Text = "TAGRING"
        tag.Purity.Text = "22K"
        tag.TagNo.Text = tagNo
        tag.Pieces.Text = "1"
        tag.GrsWeight.Text = weight
        ' The save's message box is answered with OK, without its text being read.
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.OK.PerformClick())
        Press(tag.BTNSave)
        CloseChildren(main)
    End Sub

    ''' <summary>A tag saved through tag entry, then scanned into another counter by Location Update; the batch list keeps the new counter.</summary>
    <Fact>
    Public Sub Location_update_scan_moves_the_tag_to_the_picked_counter()
        Dim main = Login()
        Dim db = company.Value
        MakeMasters(main)
        SaveTag(main, db, "TR951", "3.25")
        App.Click(main.PR_LOCATION_UPDATE)
        Dim loc = main.MdiChildren.OfType(Of frmLocation)().Single()
        ' The section is picked before the counter, with a pump in between, so anything the
        ' section change loads is in place before COUNTER 2 is picked.
        loc.SSection.SelectedIndex = loc.SSection.Properties.Items.IndexOf("SHOWROOM")
        App.Pump()
        loc.SLocation.SelectedIndex = loc.SLocation.Properties.Items.IndexOf("COUNTER 2")
        App.Pump()
        loc.TCode.Text = "TR951"
        ' The first scan lists TR951 and moves it to COUNTER 2.
        Press(loc.BTN_Add)
        ' Scanned again: the tag is already listed in this counter, so it adds no row and no transfer.
        loc.TCode.Text = "TR951"
        Press(loc.BTN_Add)
        ' Tag numbers of every row, read by the column's name; a Nothing cell joined with "" gives
        ' an empty string.
        Dim tags = loc.Manual.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(loc.MTagno.Name).Value & "")).ToList()
        ' The header totals count every listed row, the scanned tag included.
        Dim rows = loc.Manual.Rows.Cast(Of DataGridViewRow)()
        ' Val reads each cell's leading number, or 0 for an empty cell. The sums are compared with
        ' the header's A_Qty and A_Weight to 3 decimal places.
        Dim pcs = rows.Sum(Function(r) Val(r.Cells(loc.MPcs.Name).Value)), weight = rows.Sum(Function(r) Val(r.Cells(loc.MWeight.Name).Value))
        Dim shownPcs = Val(loc.A_Qty.Text), shownWeight = Val(loc.A_Weight.Text)
        CloseChildren(main)
        ' Scanned twice but listed once, and there is one Location_Transfer row for it.
        Assert.Equal(1, tags.Where(Function(t) t = "TR951").Count())
        Assert.Equal(pcs, shownPcs, 3)
        Assert.Equal(weight, shownWeight, 3)
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Location_Transfer Where Batchno=(Select ID From Master_BatchList Where BatchNo='TR951')")))
        Assert.Contains("TR951", tags)
        ' The list holds every tag the stock summary has at COUNTER 2, so tags that earlier tests
        ' moved there are counted too.
        Assert.Equal(CInt(SqlStandIn.Scalar(db, "Select Count(*) From Torlarel_Stocksummary Where Location='COUNTER 2'")), tags.Count)
        Assert.Equal("COUNTER 2", CStr(SqlStandIn.Scalar(db, "Select L.Name From Master_BatchList B Join Master_Location L On L.ID=B.Location Where B.BatchNo='TR951'")))
        ' The transfer goes to COUNTER 2 with quantity 1 and weight 3.25, the tag's own values.
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Location_Transfer T Join Master_Location L On L.ID=T.LocationTo Where L.Name='COUNTER 2' And T.Qty=1 And T.Weight=3.25")))
    End Sub

    ''' <summary>Stock Adjust: a scanned tag is listed and marked in the batch list with today's date, its pieces and weight.</summary>
    <Fact>
    Public Sub Stock_adjust_scan_marks_the_tag_for_today()
        Dim main = Login()
        Dim db = company.Value
        SaveTag(main, db, "TR952", "2.5")
        App.Click(main.PR_STOCKADJUST)
        Dim sa = main.MdiChildren.OfType(Of frmStockAdjust)().Single()
        sa.TCode.Text = "TR952"
        ' One scan gives one row, and the header weight is that tag's 2.5.
        Press(sa.BTN_Add)
        Dim rows = sa.Manual.Rows.Count
        Dim total = sa.A_Weight.Text
        CloseChildren(main)
        Assert.Equal(1, rows)
        Assert.Equal(2.5D, CDec(total))
        ' LStock 1 and LWeight 2.5 must be stored, with LDate equal to today's date written as
        ' yyyy-MM-dd for the SQL comparison.
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList Where BatchNo='TR952' And LStock=1 And LWeight=2.5 And LDate='" & Format(Now.Date, "yyyy-MM-dd") & "'")))
    End Sub

    ''' <summary>Lot entry: the lot is saved and tag entry opens on it; the tag takes the lot's product and purity and is tied to the lot.</summary>
    <Fact>
    Public Sub Lot_entry_saves_the_lot_and_tags_it()
        Dim main = Login()
        Dim db = company.Value
        ' Saving a tag first makes sure TAGRING exists before the lot names it.
        SaveTag(main, db, "TR900", "1")
        App.Click(main.PR_LOT_ENTRY)
        Dim lot = main.MdiChildren.OfType(Of frmLOTENTRY)().Single()
        lot.Itemtype.Text = "GOLD"
        lot.Itemname.Text = "TAGRING"
        lot.PPurity.Text = "22K"
        lot.Pcs.Text = "2"
        lot.GrsWeight.Text = "9"
        ' TagNo is 1, and exactly one frmTagEntry_II handler is given for the lot's save.
        lot.TagNo.Text = "1"
        Dim product As String = Nothing, purity As String = Nothing
        Dialogs.OnDialog(Of frmTagEntry_II)(
            Sub(t)
                ' Product and purity are read before anything is typed, to see what the tag form
                ' takes from the lot.
                product = t.Productname.Text
                purity = t.Purity.Text
                t.TagNo.Text = "TR961"
                t.Pieces.Text = "1"
                t.GrsWeight.Text = "4.5"
                Dialogs.OnDialog(Of Message_Box)(Sub(m) m.OK.PerformClick())
                Press(t.BTNSave)
            End Sub)
        Press(lot.BTNSave)
        CloseChildren(main)
        ' The lot is found by product, weight 9, 2 pieces and purity 22K, and its ID is what the
        ' tag's LotNo must hold.
        Dim lotId = CLng(SqlStandIn.Scalar(db, "Select ID From Master_LotEntry Where Productname=(Select ID From Master_Product Where Name='TAGRING') And GrsWeight=9 And Pcs=2 And PPurity=(Select ID From Master_Group Where Name='22K')"))
        Assert.Equal("TAGRING", product)
        Assert.Equal("22K", purity)
        Assert.Equal(lotId.ToString, CStr(SqlStandIn.Scalar(db, "Select LotNo From Master_BatchList Where BatchNo='TR961' And BWeight=4.5")))
        ' The tag and lot reports count the tag's piece, as Stock Detailed does.
        Assert.Equal(1D, CDec(Report(main, main.PR_STOCK_TAG_INFO).Single(Function(r) r("TagNo").ToString() = "TR961")("Pcs")))
        ' Each report must have exactly one TR961 row, and Single throws otherwise.
        Assert.Equal(1D, CDec(Report(main, main.PR_TAGDETAILED).Single(Function(r) r("TagNo").ToString() = "TR961")("Pcs")))
        ' Tag summary has one TAGRING row, whose piece count equals its tag count.
        Dim sum = Report(main, main.PR_TAGSUMMARY).Single(Function(r) r("Product").ToString() = "TAGRING")
        Assert.Equal(CDec(sum("Tags")), CDec(sum("Pcs")))
        ' Lot detailed counts one tag piece for this lot, found by the lot's ID.
        Assert.Equal(1D, CDec(Report(main, main.PR_LOTDETAILED).Single(Function(r) r("LotNo").ToString() = lotId.ToString)("TagPcs")))
    End Sub

    ''' <summary>Runs a report item with its default options and returns its rows.</summary>
    Private Shared Function Report(main As MAINFORM, item As BarItem) As DataRow()
        ' Opens the report form from the given ribbon item; Last takes the newest MASTER_REPORT2
        ' child.
        App.Click(item)
        Dim rep = main.MdiChildren.OfType(Of MASTER_REPORT2)().Last()
        ' OK runs the report with the options the form opened with.
        rep.OK_BUTTON.PerformClick()
        App.Pump()
        ' The rows are taken from the grid's DataTable before CloseChildren closes the report.
        Dim rows = DirectCast(rep.DGV.DataSource, DataTable).Select()
        CloseChildren(main)
        Return rows
    End Function

    ''' <summary>Product Master's tag list shows the columns of the template's layout; Grid Adjust hides one and renames
    ''' another, and the list opened again lays itself out so.</summary>
    <Fact>
    Public Sub Tag_list_shows_its_columns_and_takes_the_grid_adjust_layout()
        Dim main = Login()
        Dim db = company.Value
        SaveTag(main, db, "TR931", "3.5")
        Dim shown As List(Of String) = Nothing
        ' Opens the product master and clicks the Batch cell of TAGRING's row to bring up the tag
        ' list. It records the TR931 row as header=value in display order, then runs act, and
        ' closes the list in the Finally.
        Dim openList = Sub(act As Action(Of MASTER_BATCH_new))
                           App.Click(main.PR_PRODUCT_MASTER)
                           Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
                           Dialogs.OnDialog(Of MASTER_BATCH_new)(
                               Sub(b)
                                   Try
                                       ' First throws if TR931 is not listed.
                                       Dim row = b.DGV.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("BatchNo").Value) = "TR931")
                                       ' Only visible columns, in DisplayIndex order, as pairs
                                       ' like "WEIGHT=3.500"; a Nothing cell shows as empty, as in
                                       ' "HUID=".
                                       shown = b.DGV.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText & "=" & CStr(row.Cells(c.Index).Value & "")).ToList()
                                       act(b)
                                   Finally
                                       b.Close()
                                   End Try
                               End Sub)
                           Dim grid = CType(pm.Controls.Find("DGV", True)(0), DataGridView)
                           ' Batch cell of TAGRING's row made current, then a left click at 0,0
                           ' raised through the protected OnMouseClick.
                           grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Product").Value) = "TAGRING").Cells("Batch")
                           GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                           App.Pump()
                           CloseChildren(main)
                       End Sub
        Dim saved As String = Nothing
        openList(Sub(b)
                     Dialogs.OnDialog(Of Rep_Gridadjust)(
                         Sub(g)
                             Try
                                 For Each r As DataGridViewRow In g.DGV.Rows
                                     ' HUID is hidden through its Visiblity cell, and BWeight's
                                     ' header becomes GRS WT.
                                     If CStr(r.Cells("Field").Value) = "HUID" Then r.Cells("Visiblity").Value = False
                                     If CStr(r.Cells("Field").Value) = "BWeight" Then r.Cells("LabelName").Value = "GRS WT"
                                 Next
                                 Press(g.BTN_SAVE)
                                 ' The last recorded message, read right after the grid save.
                                 saved = Dialogs.Messages.LastOrDefault()
                             Finally
                                 g.Close()
                             End Try
                         End Sub)
                     Press(b.BTN_GridAdjust)
                 End Sub)
        ' The first layout is kept here, because shown is overwritten when the list opens again.
        Dim before = shown
        ' Second opening with nothing to do, only to record the saved layout.
        openList(Sub(b)
                 End Sub)
        ' Before the change the list starts with TAG, HUID and WEIGHT; after it, HUID is gone and
        ' GRS WT is second.
        Assert.Equal({"TAG=TR931", "HUID=", "WEIGHT=3.500"}, before.Take(3).ToArray())
        Assert.Contains("QTY=1", before)
        Assert.Contains("Data Stored Succeeded", saved)
        Assert.Equal({"TAG=TR931", "GRS WT=3.500"}, shown.Take(2).ToArray())
        Assert.DoesNotContain(shown, Function(h) h.StartsWith("HUID"))
    End Sub

    ''' <summary>Stock tally: the counter's tags load as actual stock; a scanned tag is verified, an unknown one is refused, and pending is what is left.</summary>
    <Fact>
    Public Sub Stock_tally_verifies_scanned_tags_against_the_counter()
        Dim main = Login()
        Dim db = company.Value
        MakeMasters(main)
        SaveTag(main, db, "TR971", "2")
        SaveTag(main, db, "TR972", "3")
        ' Both tags are put at COUNTER 1 with SQL, so the tally below finds them there.
        SqlStandIn.Scalar(db, "Update Master_BatchList Set Location=(Select ID From Master_Location Where Name='COUNTER 1') Where BatchNo In ('TR971','TR972')")
        App.Click(main.PR_STOCK_TALLY)
        Dim st = main.MdiChildren.OfType(Of frmSTOCKTally)().Single()
        st.SSection.SelectedIndex = st.SSection.Properties.Items.IndexOf("SHOWROOM")
        App.Pump()
        st.SLocation.SelectedIndex = st.SLocation.Properties.Items.IndexOf("COUNTER 1")
        App.Pump()
        Press(st.BTNLoad)
        ' After Load, the Actual grid holds the counter's stock summary lines with nonzero stock
        ' and pieces, so at least these two tags.
        Dim actual = st.Actual.Rows.Count
        st.TCode.Text = "TR971"
        Press(st.BTN_Add)
        Dim refused As String = Nothing
        ' Given before the unknown code is scanned, to record its refusal.
        Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                             refused = m.Label1.Text
                                             m.OK.PerformClick()
                                         End Sub)
        st.TCode.Text = "NOSUCH"
        Press(st.BTN_Add)
        ' Only TR971 is verified; NOSUCH adds no row.
        Dim verified = st.Manual.Rows.Count
        Dim vWeight = st.V_Weight.Text, pWeight = st.P_Weight.Text
        CloseChildren(main)
        Assert.Equal(CInt(SqlStandIn.Scalar(db, "Select Count(*) From Torlarel_Stocksummary Where Location='COUNTER 1' And Stock<>0 And Pcs<>0")), actual)
        Assert.True(actual >= 2)
        Assert.Equal(1, verified)
        Assert.Equal(2D, CDec(vWeight))
        ' Pending weight is the counter's total stock less the 2 verified. If the counter held
        ' only these two tags, that is 2 + 3 - 2 = 1.
        Assert.Equal(CDec(SqlStandIn.Scalar(db, "Select Sum(Stock) From Torlarel_Stocksummary Where Location='COUNTER 1' And Stock<>0 And Pcs<>0")) - 2D, CDec(pWeight))
        Assert.Equal("NOSUCH is not in this stock", refused)
    End Sub

    ''' <summary>Opening stock: a product's pieces and weight typed in the grid are saved on the product, and the net value is weight times rate.</summary>
    <Fact>
    Public Sub Opening_stock_cell_edit_saves_the_product_opening()
        Dim main = Login()
        Dim db = company.Value
        If CInt(SqlStandIn.Scalar(db, "Select Count(*) From Master_Product Where Name='OPCOIN'")) = 0 Then
            ' OPCOIN is inserted once with SQL if absent, in the way other tests add TAGRING.
            SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,Parent,Category,ISGroup,Type,Company,Wholesale) Values('OPCOIN','GOLD','COINS',0,'GOLD',1,1)")
        End If
        App.Click(main.PR_OPENING_STOCK)
        Dim os = main.MdiChildren.OfType(Of Product_Openingstock)().Single()
        Dim row = os.DGV.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(os.Product.Name).Value) = "OPCOIN")
        ' The weight cell is made current before the three values go in.
        os.DGV.CurrentCell = row.Cells(os.OpeningWeight.Name)
        row.Cells(os.Openingstock.Name).Value = "3"
        row.Cells(os.OpeningWeight.Name).Value = "12.5"
        row.Cells(os.PurchaseRate.Name).Value = "400"
        ' End of edit on the weight cell, raised through the protected DataGridView.OnCellEndEdit
        ' as leaving the cell would raise it.
        GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(os.DGV, {New DataGridViewCellEventArgs(os.DGV.Columns(os.OpeningWeight.Name).Index, row.Index)})
        Dim net = row.Cells(os.NetValue.Name).Value
        CloseChildren(main)
        ' Net value is weight times rate, 12.5 x 400 = 5000; the 3 pieces do not enter it.
        Assert.Equal(5000D, CDec(net))
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_Product Where Name='OPCOIN' And OpeningStock=3 And OpeningWeight=12.5")))
    End Sub

    ''' <summary>Physical stock: two tags of a lot, each typed into the code cell of the entry's new line and taken with Enter, fill their
    ''' lines with their weights; with the pieces counted, Save stores both in the voucher and a new voucher starts.</summary>
    <Fact>
    Public Sub Physical_stock_scanned_tags_are_saved_in_the_voucher()
        Dim main = Login()
        Dim db = company.Value
        MakeMasters(main)
        ' The product, its lot of 22K and two tags, through Product Master, Lot Entry and Tag Entry.
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                f.TypeTxt.Text = "Gold"
                f.NameTxt.Text = "PS CHAINS"
                f.UnitTxt.Text = "GMS"
                f.Stocklocationtxt.Text = "COUNTER 1"
                Press(f.BTNSave)
            End Sub)
        Press(pm.MPGroup)
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(
            Sub(sd)
                sd.SEARCHTXT.Text = "PS CHAINS"
                App.Pump()
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(sd.SEARCHTXT, {New KeyEventArgs(Keys.Enter)})
            End Sub)
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                f.NameTxt.Text = "PS CHAIN"
                f.UnitTxt.Text = "GMS"
                f.Stocklocationtxt.Text = "COUNTER 1"
                Press(f.BTNSave)
            End Sub)
        Press(pm.BTN_Newproduct)
        CloseChildren(main)
        App.Click(main.PR_LOT_ENTRY)
        Dim lot = main.MdiChildren.OfType(Of frmLOTENTRY)().Single()
        lot.Itemname.Text = "PS CHAIN"
        lot.PPurity.Text = "22K"
        lot.Pcs.Text = "2"
        lot.GrsWeight.Text = "10"
        ' TagNo 2 on the lot, with one handler per tag below; their weights, 4.25 + 5.75, fill the
        ' 10 g lot exactly.
        lot.TagNo.Text = "2"
        For Each t In {"PS1=4.25", "PS2=5.75"}
            Dim tag = t.Split("="c)
            Dialogs.OnDialog(Of frmTagEntry_II)(
                Sub(f)
                    f.TagNo.Text = tag(0)
                    f.Pieces.Text = "1"
                    f.GrsWeight.Text = tag(1)
                    Dialogs.OnDialog(Of Message_Box)(Sub(m) m.OK.PerformClick())
                    Press(f.BTNSave)
                End Sub)
        Next
        Press(lot.BTNSave)
        CloseChildren(main)
        ' Each tag typed into the code cell of the new line and Enter, then its piece typed in the line's quantity and Enter.
        App.Click(main.PR_PHYSICAL_STOCK)
        Dim ps = main.MdiChildren.OfType(Of Master_Physicalstock_Jwellary)().Single()
        ' _TInvoice is a private field, read through reflection as a Control only for its text,
        ' the voucher number.
        Dim invoice = CType(GetType(Master_Physicalstock_Jwellary).GetField("_TInvoice", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(ps), Control)
        Dim vno = invoice.Text
        Dim g = ps.PGrid
        ' Types text into a cell: make it current, begin editing with the text selected, put the
        ' text in the editing control, then send Return through MyDataGridView's protected
        ' ProcessDialogKey, pumping after each step.
        Dim typeIn = Sub(cell As DataGridViewCell, text As String)
                         g.CurrentCell = cell
                         g.BeginEdit(True)
                         App.Pump()
                         g.EditingControl.Text = text
                         App.Pump()
                         GetType(MyDataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(g, {Keys.Return})
                         App.Pump()
                     End Sub
        g.Focus()
        For Each code In {"PS1", "PS2"}
            typeIn(g.Rows(g.NewRowIndex).Cells("Barcode"), code)
            ' After the code's Return, the current cell is the one the quantity 1 is typed into.
            typeIn(g.CurrentCell, "1")
        Next
        ' Each filled line as product/tag/weight/quantity, skipping the grid's empty new row.
        Dim lines = g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("Product").Value & "/" & r.Cells("BatchNO").Value & "/" & r.Cells("Weight").Value & "/" & r.Cells("Quantity").Value).ToList()
        Dim shown As String = Nothing
        Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                             shown = m.Label1.Text
                                             m.OK.PerformClick()
                                         End Sub)
        Press(ps.BTNSave)
        ' Read after Save; a different number shows a new voucher has started.
        Dim nextVno = invoice.Text
        CloseChildren(main)
        Assert.Equal({"PS CHAIN/PS1/4.25/1", "PS CHAIN/PS2/5.75/1"}, lines)
        Assert.Equal("Stored Successfully", shown)
        Assert.NotEqual(vno, nextVno)
        ' Two body rows under this voucher, whose header has TotalItems 2, each with quantity 1
        ' and its own tag's weight.
        Assert.Equal(2L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From PHYSICALSTOCK_Header H Join PHYSICALSTOCK_Body B On B.VNo=H.VNo Join Master_BatchList T On T.ID=B.BatchNo Where H.VNo='" & vno & "' And H.TotalItems=2 And B.Quantity=1 And ((T.BatchNo='PS1' And B.Weight=4.25) Or (T.BatchNo='PS2' And B.Weight=5.75))")))
    End Sub

    ''' <summary>The whole flow from the menus: a sized product with its unit, a lot of 10 g tagged as two tags (a tag over the lot's balance refused),
    ''' the tags in stock analysis at their counter, one moved to another counter, one adjusted, and the first counter tallied.</summary>
    <Fact>
    Public Sub Flow_product_lot_tags_analysis_location_adjust_tally()
        Dim main = Login()
        Dim db = company.Value
        MakeMasters(main)
        ' Sizes 12 and 14 from the product master's size list; then a group and a sized product with unit GMS kept at COUNTER 1.
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        ' The answer is set before the size form saves twice.
        Dialogs.Answer("Stored Successfully", "OK")
        Dialogs.OnDialog(Of MASTER_Size)(
            Sub(f)
                ' Sizes 12 and 14, each with the same name and value.
                For Each sz In {"12", "14"}
                    f.NameTxt.Text = sz
                    f.ValueTxt.Text = sz
                    Press(f.BTNSave)
                Next
                f.Close()
            End Sub)
        Press(pm.BTN_Size)
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                f.TypeTxt.Text = "Gold"
                f.NameTxt.Text = "FL BANGLES"
                f.UnitTxt.Text = "GMS"
                f.Stocklocationtxt.Text = "COUNTER 1"
                Press(f.BTNSave)
            End Sub)
        Press(pm.MPGroup)
        Dim purities As List(Of String) = Nothing
        Dialogs.OnDialog(Of frmSEARCHDIALOG)(
            Sub(sd)
                sd.SEARCHTXT.Text = "FL BANGLES"
                App.Pump()
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(sd.SEARCHTXT, {New KeyEventArgs(Keys.Enter)})
            End Sub)
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                f.NameTxt.Text = "FL BANGLE"
                f.UnitTxt.Text = "GMS"
                f.Stocklocationtxt.Text = "COUNTER 1"
                f.Sizestockchk.Text = "YES"
                ' The purity list is read as the form offers it, then 22K is picked by its index.
                purities = f.PurityTxt.Properties.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToList()
                f.PurityTxt.SelectedIndex = purities.IndexOf("22K")
                Press(f.BTNSave)
            End Sub)
        Press(pm.BTN_Newproduct)
        CloseChildren(main)
        ' Lot of 10 g in two tags; the second first asks 7 g, over the 6 g left, and is refused.
        App.Click(main.PR_LOT_ENTRY)
        Dim lot = main.MdiChildren.OfType(Of frmLOTENTRY)().Single()
        lot.Itemname.Text = "FL BANGLE"
        lot.PPurity.SelectedIndex = lot.PPurity.Properties.Items.IndexOf("22K")
        lot.Pcs.Text = "2"
        lot.GrsWeight.Text = "10"
        lot.TagNo.Text = "2"
        Dim refused As String = Nothing
        Dim tagIt = Sub(t As frmTagEntry_II, tagNo As String, size As String, weight As String)
                        t.TagNo.Text = tagNo
                        t.Size.Text = size
                        t.Location.Text = "COUNTER 1"
                        t.Pieces.Text = "1"
                        t.GrsWeight.Text = weight
                        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.OK.PerformClick())
                        Press(t.BTNSave)
                        If t.Visible Then t.Close()
                    End Sub
        ' First tag: FLB1, size 12, 4 g, which leaves 6 g of the 10 g lot.
        Dialogs.OnDialog(Of frmTagEntry_II)(Sub(t) tagIt(t, "FLB1", "12", "4"))
        ' Second tag: 7 g is more than the 6 g left, so the first save is refused with the
        ' balance, and the same form is filled again with 6 g.
        Dialogs.OnDialog(Of frmTagEntry_II)(
            Sub(t)
                t.TagNo.Text = "FLB2"
                t.Size.Text = "14"
                t.Location.Text = "COUNTER 1"
                t.Pieces.Text = "1"
                t.GrsWeight.Text = "7"
                Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                                     refused = m.Label1.Text
                                                     m.OK.PerformClick()
                                                 End Sub)
                Press(t.BTNSave)
                ' The refusal's handler is already given, so tagIt adds its own OK handler for the
                ' retry.
                tagIt(t, "FLB2", "14", "6")
            End Sub)
        Press(lot.BTNSave)
        CloseChildren(main)
        ' The refusal names the 6 g left, which is 10 less FLB1's 4.
        Assert.Contains("balance weight =6", refused)
        Assert.Equal(2L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_Size Where Name In ('12','14') And Type='Gold'")))
        ' The product's purity is picked from the template's gold purities; the lot and its two tags take it.
        Assert.Equal({"18K", "22K", "24K"}, purities.OrderBy(Function(x) x).ToArray())
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_Product P Join Master_Unit U On U.ID=P.Unit Join Master_Group G On G.ID=P.Purity Where P.Name='FL BANGLE' And P.Parent='FL BANGLES' And P.Size='YES' And U.Name='GMS' And G.Name='22K'")))
        ' Both tags are at COUNTER 1 with purity 22K and touch 91.6, and their LotNo is the newest
        ' FL BANGLE lot, found by Max(ID).
        Assert.Equal(2L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList B Join Master_Size S On S.ID=B.Size Join Master_Location L On L.ID=B.Location Join Master_Group G On G.ID=B.Purity Where B.BatchNo In ('FLB1','FLB2') And L.Name='COUNTER 1' And G.Name='22K' And B.Touch=91.6 And B.LotNo=(Select Max(ID) From Master_LotEntry Where Productname=(Select ID From Master_Product Where Name='FL BANGLE'))")))
        ' Stock analysis lists both tags at COUNTER 1 with their sizes.
        App.Click(main.PR_STOCK_ANALYSIS)
        Dim sa = main.MdiChildren.OfType(Of frmStockAnalysis_V)().Single()
        Press(sa.BTNRefresh)
        ' Each FL BANGLE row as tag@counter#size=weight, with the size shown without decimals and
        ' the weight with up to three, then sorted, as in FLB1@COUNTER 1#12=4.
        Dim analysed = sa.TorlarelStockDataSet1.Tables("Torlarel_Stocksummary").Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("Name") & "") = "FL BANGLE").Select(Function(r) r("TagName") & "@" & r("Location") & "#" & CDec(r("Size")).ToString("0") & "=" & CDec(r("Weight")).ToString("0.###")).OrderBy(Function(x) x).ToList()
        CloseChildren(main)
        Assert.Equal({"FLB1@COUNTER 1#12=4", "FLB2@COUNTER 1#14=6"}, analysed)
        ' Location update moves FLB2 to COUNTER 2.
        App.Click(main.PR_LOCATION_UPDATE)
        Dim loc = main.MdiChildren.OfType(Of frmLocation)().Single()
        loc.SSection.SelectedIndex = loc.SSection.Properties.Items.IndexOf("SHOWROOM")
        App.Pump()
        loc.SLocation.SelectedIndex = loc.SLocation.Properties.Items.IndexOf("COUNTER 2")
        App.Pump()
        loc.TCode.Text = "FLB2"
        ' FLB2 is scanned into COUNTER 2.
        Press(loc.BTN_Add)
        CloseChildren(main)
        ' Stock adjust marks FLB1.
        App.Click(main.PR_STOCKADJUST)
        Dim adj = main.MdiChildren.OfType(Of frmStockAdjust)().Single()
        adj.TCode.Text = "FLB1"
        Press(adj.BTN_Add)
        CloseChildren(main)
        ' FLB1 is adjusted as one piece of weight 4.
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList Where BatchNo='FLB1' And LStock=1 And LWeight=4")))
        ' Tally of COUNTER 1: FLB1 is there and verified, FLB2 has gone to COUNTER 2.
        App.Click(main.PR_STOCK_TALLY)
        Dim st = main.MdiChildren.OfType(Of frmSTOCKTally)().Single()
        st.SSection.SelectedIndex = st.SSection.Properties.Items.IndexOf("SHOWROOM")
        App.Pump()
        st.SLocation.SelectedIndex = st.SLocation.Properties.Items.IndexOf("COUNTER 1")
        App.Pump()
        Press(st.BTNLoad)
        ' Tag numbers in the Actual grid after Load.
        Dim tags = st.Actual.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(st.Tagno.Name).Value & "")).ToList()
        st.TCode.Text = "FLB1"
        Press(st.BTN_Add)
        Dim verified = st.Manual.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(st.MTagno.Name).Value & "")).ToList()
        CloseChildren(main)
        Assert.Contains("FLB1", tags)
        Assert.DoesNotContain("FLB2", tags)
        ' Only FLB1 is verified.
        Assert.Equal({"FLB1"}, verified)
    End Sub

    ''' <summary>Stock tally reads a scanned code holding "$" as the tag part, as the other scan screens do, and a tag scanned twice is verified once.</summary>
    <Theory>
    <InlineData("tr991")>
    <InlineData("$TR991$1.25")>
    <InlineData("TR991$X")>
    Public Sub Stock_tally_scan_takes_the_tag_part_of_the_code(code As String)
        Dim main = Login()
        Dim db = company.Value
        MakeMasters(main)
        ' The tag is made only if it is missing, and each case then puts it back at COUNTER 2
        ' before the tally.
        If CInt(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList Where BatchNo='TR991'")) = 0 Then SaveTag(main, db, "TR991", "1.25")
        SqlStandIn.Scalar(db, "Update Master_BatchList Set Location=(Select ID From Master_Location Where Name='COUNTER 2') Where BatchNo='TR991'")
        App.Click(main.PR_STOCK_TALLY)
        Dim st = main.MdiChildren.OfType(Of frmSTOCKTally)().Single()
        st.SSection.SelectedIndex = st.SSection.Properties.Items.IndexOf("SHOWROOM")
        App.Pump()
        st.SLocation.SelectedIndex = st.SLocation.Properties.Items.IndexOf("COUNTER 2")
        App.Pump()
        Press(st.BTNLoad)
        ' Each code is entered twice, with Enter raised through the protected OnKeyDown; whatever
        ' the form of the code, the result must be a single verified TR991.
        For i = 1 To 2
            st.TCode.Text = code
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(st.TCode, {New KeyEventArgs(Keys.Enter)})
            App.Pump()
        Next
        Dim verified = st.Manual.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(st.MTagno.Name).Value & "")).ToList()
        CloseChildren(main)
        ' Listed once despite two scans, as TR991 in upper case even when scanned as tr991.
        Assert.Equal({"TR991"}, verified)
    End Sub

End Class
