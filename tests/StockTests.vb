Imports DevExpress.XtraBars
Imports SelnoNix

''' <summary>Product, stock and tag jobs (issue 6) run from the ribbon as a user runs them.</summary>
Public Class StockTests

    Private Shared ReadOnly company As New Lazy(Of String)(Function() SqlStandIn.NewCompany("STOCK6"))

    Private Shared Function Login() As MAINFORM
        Dialogs.Clear()
        Return Session.Login(company.Value, "ADMIN", "admin")
    End Function

    ''' <summary>A click on a button or a clickable label, as the mouse gives it.</summary>
    Private Shared Sub Press(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        App.Pump()
    End Sub

    Private Shared Sub CloseChildren(main As MAINFORM)
        For Each f In main.MdiChildren.ToList()
            f.Close()
        Next
        App.Pump()
    End Sub

    ''' <summary>Section, counter and unit the product jobs need, made through their own masters.</summary>
    Private Shared Sub MakeMasters(main As MAINFORM)
        If CInt(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Location Where Name='COUNTER 1'")) > 0 Then Return
        App.Click(main.PR_LOCATION_UPDATE)
        Dim loc = main.MdiChildren.OfType(Of frmLocation)().Single()
        Dialogs.OnDialog(Of MASTER_SECTION)(
            Sub(f)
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
        Press(loc.BTNCOUNTER)
        CloseChildren(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
        Dialogs.OnDialog(Of MASTER_Unit)(
            Sub(f)
                f.NameTxt.Text = "GMS"
                f.RateTxt.Text = "1"
                Press(f.BTNSave)
                f.Close()
            End Sub)
        Press(pm.SimpleButton1)
        CloseChildren(main)
    End Sub

    <Fact>
    Public Sub Location_update_makes_section_and_counter()
        Dim main = Login()
        MakeMasters(main)
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Location L Join Master_Section S On S.ID=L.Section Where L.Name='COUNTER 1' And S.Name='SHOWROOM' And S.Type='GOLD'")))
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Unit Where Name='GMS' And Qty=1")))
    End Sub

    <Fact>
    Public Sub Stock_analysis_refreshes_and_previews_the_pivot()
        Dim main = Login()
        App.Click(main.PR_STOCK_ANALYSIS)
        Dim sa = main.MdiChildren.OfType(Of frmStockAnalysis_V)().Single()
        Press(sa.BTNRefresh)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Press(sa.BTNPreview)
        Dim preview = Application.OpenForms.Cast(Of Form)().Except(before).ToList()
        Dim rows = sa.TorlarelStockDataSet1.Tables("Torlarel_Stocksummary").Rows.Count
        For Each f In preview
            f.Close()
        Next
        CloseChildren(main)
        Assert.Single(preview)
        Assert.Equal(CInt(SqlStandIn.Scalar(company.Value, "Select Count(*) From Torlarel_Stocksummary")), rows)
    End Sub

    <Fact>
    Public Sub Tag_entry_saves_the_tag_in_the_batch_list()
        Dim main = Login()
        Dim db = company.Value
        If CInt(SqlStandIn.Scalar(db, "Select Count(*) From Master_Group Where Name='T22K'")) = 0 Then
            SqlStandIn.Scalar(db, "Insert Into Master_Group(Category,Name,Type,Value) Values('PURITY','T22K','GOLD',91.6)")
            SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,Parent,ISGroup,Type,Company,Prefix) Values('TAGRING','GOLD',0,'GOLD',1,'TR')")
        End If
        App.Click(main.PR_TAG_ENTRY)
        Dim tag = main.MdiChildren.OfType(Of frmTagEntry_II)().Single()
        tag.Productname.Text = "TAGRING"
        tag.Purity.Text = "T22K"
        tag.TagNo.Text = "TR901"
        tag.Pieces.Text = "1"
        tag.GrsWeight.Text = "4.5"
        Dim shown As String = Nothing
        Dialogs.OnDialog(Of Message_Box)(Sub(m)
                                             shown = m.Label1.Text
                                             m.OK.PerformClick()
                                         End Sub)
        Press(tag.BTNSave)
        CloseChildren(main)
        Assert.Equal("Stored Successfully", shown)
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList B Join Master_Product P On P.ID=B.Product Join Master_Group G On G.ID=B.Purity Where B.BatchNo='TR901' And P.Name='TAGRING' And G.Name='T22K' And B.BWeight=4.5 And B.OpeningStock=1")))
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
        Dim unit = lot.DdUnit.Text & "/" & lot.StUnit.Text
        Dim lotNo = lot.LotNo.Text
        lot.GrsWeight.Text = gross
        lot.StWt.Text = stone
        lot.DdWT.Text = diamond
        Dim result = lot.Netweight.Text
        CloseChildren(main)
        Assert.Equal("CARAT/CARAT", unit)
        Assert.Equal("1", lotNo)
        Assert.Equal(CDec(net), CDec(result))
    End Sub

    ''' <summary>Product master: a group, then a sized product in it with its unit, made through frmProduct; the grid reloads.</summary>
    <Fact>
    Public Sub Product_master_new_product_with_size_and_unit()
        Dim main = Login()
        MakeMasters(main)
        App.Click(main.PR_PRODUCT_MASTER)
        Dim pm = main.MdiChildren.OfType(Of Master_Product)().Single()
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
                fill(f, "X3 RING SMALL")
                f.Sizestockchk.Text = "YES"
                Press(f.BTNSave)
            End Sub)
        Press(pm.BTN_Newproduct)
        CloseChildren(main)
        Assert.DoesNotContain(Dialogs.Messages, Function(m) m.Contains("cannot be found"))
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(company.Value, "Select Count(*) From Master_Product P Join Master_Unit U On U.ID=P.Unit Where P.Name='X3 RING SMALL' And P.Parent='X3 RINGS' And P.Size='YES' And U.Name='GMS' And P.Type='Gold'")))
    End Sub

    ''' <summary>A one-piece tag saved through tag entry, as Tag_entry_saves_the_tag_in_the_batch_list does.</summary>
    Private Shared Sub SaveTag(main As MAINFORM, db As String, tagNo As String, weight As String)
        If CInt(SqlStandIn.Scalar(db, "Select Count(*) From Master_Group Where Name='T22K'")) = 0 Then
            SqlStandIn.Scalar(db, "Insert Into Master_Group(Category,Name,Type,Value) Values('PURITY','T22K','GOLD',91.6)")
            SqlStandIn.Scalar(db, "Insert Into Master_Product(Name,Parent,ISGroup,Type,Company,Prefix) Values('TAGRING','GOLD',0,'GOLD',1,'TR')")
        End If
        App.Click(main.PR_TAG_ENTRY)
        Dim tag = main.MdiChildren.OfType(Of frmTagEntry_II)().Single()
        tag.Productname.Text = "TAGRING"
        tag.Purity.Text = "T22K"
        tag.TagNo.Text = tagNo
        tag.Pieces.Text = "1"
        tag.GrsWeight.Text = weight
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
        loc.SSection.SelectedIndex = loc.SSection.Properties.Items.IndexOf("SHOWROOM")
        App.Pump()
        loc.SLocation.SelectedIndex = loc.SLocation.Properties.Items.IndexOf("COUNTER 2")
        App.Pump()
        loc.TCode.Text = "TR951"
        Press(loc.BTN_Add)
        Dim rows = loc.Manual.Rows.Count
        CloseChildren(main)
        Assert.Equal(1, rows)
        Assert.Equal("COUNTER 2", CStr(SqlStandIn.Scalar(db, "Select L.Name From Master_BatchList B Join Master_Location L On L.ID=B.Location Where B.BatchNo='TR951'")))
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
        Press(sa.BTN_Add)
        Dim rows = sa.Manual.Rows.Count
        Dim total = sa.A_Weight.Text
        CloseChildren(main)
        Assert.Equal(1, rows)
        Assert.Equal(2.5D, CDec(total))
        Assert.Equal(1L, CLng(SqlStandIn.Scalar(db, "Select Count(*) From Master_BatchList Where BatchNo='TR952' And LStock=1 And LWeight=2.5 And LDate='" & Format(Now.Date, "yyyy-MM-dd") & "'")))
    End Sub

End Class
