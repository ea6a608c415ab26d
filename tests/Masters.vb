Imports SelnoNix

''' <summary>The masters a shop makes before it sells, made through the program's own windows as in a new company.</summary>
Public Module Masters

    Private Sub Press(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        App.Pump()
    End Sub

    Private Sub CloseChildren(main As MAINFORM)
        For Each f In main.MdiChildren.ToList()
            f.Close()
        Next
        App.Pump()
    End Sub

    ''' <summary>
    ''' A counter (Location Update), the unit GMS and the group RINGS (Product Master), then the named gold products
    ''' in the group, each saved with the price type Weight Wise Rate and GST 3%.
    ''' </summary>
    Public Sub Products(main As MAINFORM, ParamArray names() As String)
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
        Dim fill = Sub(f As frmProduct, name As String)
                       f.NameTxt.Text = name
                       f.UnitTxt.Text = "GMS"
                       f.TaxTxt.Text = "GST 3%"
                       f.Stocklocationtxt.Text = "COUNTER 1"
                       ' The price type list's first entry: the weight rate.
                       f.Pricetypetxt.SelectedIndex = 0
                       Press(f.BTNSave)
                   End Sub
        Dialogs.OnDialog(Of frmProduct)(
            Sub(f)
                f.TypeTxt.Text = "Gold"
                fill(f, "RINGS")
            End Sub)
        Press(pm.MPGroup)
        For Each name In names
            Dim n = name
            Dialogs.OnDialog(Of frmSEARCHDIALOG)(
                Sub(s)
                    s.SEARCHTXT.Text = "RINGS"
                    App.Pump()
                    GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(s.SEARCHTXT, {New KeyEventArgs(Keys.Enter)})
                End Sub)
            Dialogs.OnDialog(Of frmProduct)(Sub(f) fill(f, n))
            Press(pm.BTN_Newproduct)
        Next
        CloseChildren(main)
    End Sub

    ''' <summary>A one-piece 22K tag of the product with its gross weight and GST 3% (Tag Entry).</summary>
    Public Sub Tag(main As MAINFORM, product As String, tagNo As String, weight As String)
        App.Click(main.PR_TAG_ENTRY)
        Dim f = main.MdiChildren.OfType(Of frmTagEntry_II)().Single()
        f.Productname.Text = product
        f.Purity.Text = "22K"
        f.TagNo.Text = tagNo
        f.Pieces.Text = "1"
        f.GrsWeight.Text = weight
        f.Tax.Text = "GST 3%"
        Dialogs.OnDialog(Of Message_Box)(Sub(m) m.OK.PerformClick())
        Press(f.BTNSave)
        CloseChildren(main)
    End Sub

End Module
