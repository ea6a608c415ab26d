''' <summary>
''' One purchase line (frmPurchaseinfo's New / Edit): the item, its weights, wastage, touch, rate,
''' making charge, GST, hallmark charge and TCS, worked out into the line's net value.
''' </summary>
Partial Public Class frmPurchaseproduct
    Inherits DevExpress.XtraEditors.XtraDialogForm

    ''' <summary>1 when an existing line is edited.</summary>
    Public SL As Integer = 0
    ''' <summary>The line's ID (PGrid row Tag) when edited.</summary>
    Public ID As Integer = 0
    ''' <summary>The purchase type of the bill the line belongs to.</summary>
    Public PURCHASETYPE As String = ""
    Private Busy As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private Sub frmPurchaseproduct_Load(sender As Object, e As EventArgs) Handles Me.Load
        Busy = True
        Try
            If PURCHASETYPE <> "" Then Me.Text = PURCHASETYPE
            FillList(Itemcategory, "Select Distinct Category From Master_Product Where IsNull(Category,'')<>'' Order By Category")
            FillList(Itemtype, "Select Distinct Type From Master_Product Where IsNull(Type,'')<>'' Order By Type")
            FillList(Purity, "Select Name From Master_Group Where Category='Purity' Order By Name")
            ' A new line takes the product's GST account; a line being edited keeps its own.
            If SL = 0 And Val(Itemname.Tag) <> 0 Then ProductInfo(Val(Itemname.Tag))
        Catch ex As Exception
        End Try
        Busy = False
    End Sub

    Private Sub FillList(ByVal Box As DevExpress.XtraEditors.ComboBoxEdit, ByVal Qry As String)
        Try
            Box.Properties.Items.Clear()
            Dim DT As DataTable = Get_Datatable(Qry)
            For i As Integer = 0 To DT.Rows.Count - 1
                Box.Properties.Items.Add(DT.Rows(i)(0))
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the product's category, type, price type and GST account (name, ID in Tag, rate in
    ''' ToolTip); the hallmark tax takes the same account.
    ''' </summary>
    Private Sub ProductInfo(ByVal ProductID As Integer)
        Busy = True
        Itemname.Tag = ProductID
        Itemname.Text = SingleString("Select Name From Master_Product Where ID='" & ProductID & "'")
        Itemcategory.Text = SingleString("Select Category From Master_Product Where ID='" & ProductID & "'")
        Itemtype.Text = SingleString("Select Type From Master_Product Where ID='" & ProductID & "'")
        Pricetypetxt.Text = SingleString("Select Pricetype From Master_Product Where ID='" & ProductID & "'")
        If Itemcode.Text = "" Then Itemcode.Text = SingleString("Select Barcode From Master_Product Where ID='" & ProductID & "'")
        Dim TaxID As Integer = SingleInteger("Select Tax From Master_Product Where ID='" & ProductID & "'", False)
        SetTax(GST, TaxID)
        SetTax(HMTax, TaxID)
        Busy = False
        Calculation()
    End Sub

    Private Sub SetTax(ByVal Box As DevExpress.XtraEditors.TextEdit, ByVal TaxID As Integer)
        Box.Tag = TaxID
        Box.Text = SingleString("Select Name From Master_Account Where ID='" & TaxID & "'")
        Box.ToolTip = SingleDecimal("Select IsNull(TaxRate,0) From Master_Account Where ID='" & TaxID & "'")
    End Sub

    ''' <summary>
    ''' Net wt = gross - less; wastage = net x wastage %; pure wt = (net + wastage) x touch %;
    ''' taxable = pure wt (pieces for a piece-rated item) x rate + MC + additional - discount;
    ''' GST on the taxable; hallmark gross = pieces x HM rate with its own tax; net amount = taxable
    ''' + GST + hallmark + its tax; TCS % of the net amount gives the net value.
    ''' </summary>
    Sub Calculation()
        If Busy Then Exit Sub
        Busy = True
        Try
            Dim Net As Decimal = Val(Grossweight.Text) - Val(Lesswt.Text)
            Netweight.Text = Math.Round(Net, 3)
            Dim Wast As Decimal = Math.Round(Net * Val(WastageRate.Text) / 100, 3)
            Wastages.Text = Wast
            Dim TouchV As Decimal = Val(Touch.Text)
            If TouchV = 0 Then TouchV = 100
            Dim Pure As Decimal = Math.Round((Net + Wast) * TouchV / 100, 3)
            Purewt.Text = Pure
            Dim Basis As Decimal = Pure
            If Pricetypetxt.Text.ToUpper.Contains("PIECE") Then Basis = Val(Pcs.Text)
            Dim Taxable As Decimal = Math.Round(Basis * Val(Rate.Text) + Val(Mc.Text) + Val(Addcharge.Text) - Val(Discount.Text), 2)
            Grossamount.Text = Taxable
            Dim GSTAmt As Decimal = Math.Round(Taxable * Val(GST.ToolTip) / 100, 2)
            GSTAmount.Text = GSTAmt
            If Val(HMRate.Text) <> 0 Then HMGross.Text = Math.Round(Val(Pcs.Text) * Val(HMRate.Text), 2)
            Dim HMTaxAmount As Decimal = Math.Round(Val(HMGross.Text) * Val(HMTax.ToolTip) / 100, 2)
            HMTaxamt.Text = HMTaxAmount
            Dim NetAmt As Decimal = Taxable + GSTAmt + Val(HMGross.Text) + HMTaxAmount
            Netamount.Text = NetAmt
            Dim TCSAmt As Decimal = Math.Round(NetAmt * Val(TCS.Text) / 100, 2)
            TCSAmount.Text = TCSAmt
            NetValue.Text = NetAmt + TCSAmt
        Catch ex As Exception
        End Try
        Busy = False
    End Sub

    Private Sub Field_TextChanged(sender As Object, e As EventArgs) Handles Addcharge.TextChanged, Discount.TextChanged, Grossweight.TextChanged, Lesswt.TextChanged, Mc.TextChanged, Netweight.TextChanged, Pcs.TextChanged, Rate.TextChanged, Touch.TextChanged, WastageRate.TextChanged, Wastages.TextChanged, HMGross.TextChanged, HMRate.TextChanged, TCS.TextChanged, Grossamount.TextChanged
        Calculation()
    End Sub

    ''' <summary>
    ''' Amounts typed over the worked-out values (GST, TCS) carry straight into the totals below
    ''' them.
    ''' </summary>
    Private Sub Amount_TextChanged(sender As Object, e As EventArgs) Handles GSTAmount.TextChanged, TCSAmount.TextChanged
        If Busy Then Exit Sub
        Busy = True
        Try
            Dim NetAmt As Decimal = Val(Grossamount.Text) + Val(GSTAmount.Text) + Val(HMGross.Text) + Val(HMTaxamt.Text)
            Netamount.Text = NetAmt
            NetValue.Text = NetAmt + Val(TCSAmount.Text)
        Catch ex As Exception
        End Try
        Busy = False
    End Sub

    Private Sub Field_KeyDown(sender As Object, e As KeyEventArgs) Handles Addcharge.KeyDown, Discount.KeyDown, GSTAmount.KeyDown, Grossamount.KeyDown, Grossweight.KeyDown, HMGross.KeyDown, Itemcategory.KeyDown, Itemtype.KeyDown, Lesswt.KeyDown, Mc.KeyDown, Netweight.KeyDown, Pcs.KeyDown, Purewt.KeyDown, Purity.KeyDown, Rate.KeyDown, TCS.KeyDown, TCSAmount.KeyDown, Touch.KeyDown, WastageRate.KeyDown, Wastages.KeyDown, HMRate.KeyDown, DustWt.KeyDown, Remark.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

    ''' <summary>
    ''' Enter on the item code finds the product by barcode, short name or name; an unknown code
    ''' opens the product search.
    ''' </summary>
    Private Sub Itemcode_KeyDown(sender As Object, e As KeyEventArgs) Handles Itemcode.KeyDown, Itemname.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim Code As String = Replace(CType(sender, DevExpress.XtraEditors.TextEdit).Text, "'", "''")
        Dim PID As Integer = 0
        If Code <> "" Then PID = SingleInteger("Select Min(ID) From Master_Product Where Barcode='" & Code & "' Or ShortName='" & Code & "' Or Name='" & Code & "'", False)
        If PID = 0 Then
            Using Dig As New frmSEARCHDIALOG
                Dig.Tag = "PRODUCT"
                If Dig.ShowDialog = Windows.Forms.DialogResult.OK Then
                    PID = SingleInteger("Select ID From Master_Product Where Name='" & Replace(Dig.SEARCHTXT.Text, "'", "''") & "'", False)
                End If
            End Using
        End If
        If PID <> 0 Then ProductInfo(PID)
        SendKeys.Send("{TAB}")
    End Sub

    Private Sub Itemcategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Itemcategory.SelectedIndexChanged
        If Busy Then Exit Sub
        FillList(Itemtype, "Select Distinct Type From Master_Product Where Category='" & Replace(Itemcategory.Text, "'", "''") & "' And IsNull(Type,'')<>'' Order By Type")
    End Sub

    Private Sub Itemtype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Itemtype.SelectedIndexChanged
        Calculation()
    End Sub

    Private Sub Purity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Purity.SelectedIndexChanged
        Purity.Tag = SingleInteger("Select ID From Master_Group Where Name='" & Replace(Purity.Text, "'", "''") & "'", False)
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        If Val(Itemname.Tag) = 0 Then
            Itemname.Tag = SingleInteger("Select ID From Master_Product Where Name='" & Replace(Itemname.Text, "'", "''") & "'", False)
        End If
        If Val(Itemname.Tag) = 0 Then MsgBox("Invalid Item") : Itemcode.Focus() : Exit Sub
        If Val(Pcs.Text) = 0 And Val(Grossweight.Text) = 0 Then MsgBox("Invalid Pcs / Weight") : Pcs.Focus() : Exit Sub
        Calculation()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
