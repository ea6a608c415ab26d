' Loads wholesale products into an editable grid grouped by category, showing opening quantity,
' opening weight, purchase rate, average cost and a computed net value. On load the form builds a
' query, Loaddata runs it, and GridSettings fills the grid, adding a highlighted header row each
' time the category changes. Editing a cell recomputes that row's net value and writes its opening
' weight, opening stock and average cost back to Master_Product.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Public Class Product_Openingstock
    ''' <summary>
    ''' The Load handler fills the grid only while this is False.
    ''' </summary>
    Dim GridSearch As Boolean = False
    Dim Qry As String = ""
    Dim S_txt_count As Integer = 0
    ''' <summary>
    ''' i counts grid rows apart from a because header rows add extra rows: two products in category
    ''' A and one in B give header A, p1, p2, header B, p3.
    ''' </summary>
    Public Sub GridSettings(ByVal dt As DataTable)
        DGV.Rows.Clear()
        Dim i As Integer = 0
        Dim Parent As String = ""
        For a As Integer = 0 To dt.Rows.Count - 1
            ' Headers rely on the query's Order By Parent keeping each category's rows together;
            ' header rows get no row Tag, data rows carry the product ID.
            If dt.Rows(a).Item("Parent") <> Parent Then
                DGV.Rows.Add()
                DGV.Rows(i).Cells(Me.Product.Name).Value = dt.Rows(a).Item("Parent")
                DGV.Rows(i).Cells(Me.TxtDate.Name).Value = "Edit Nosil"
                DGV.Rows(i).DefaultCellStyle.BackColor = Color.LightGreen
                DGV.Rows(i).DefaultCellStyle.ForeColor = Color.DarkBlue
                ' If the bold font cannot be created, the header keeps the default font.
                Try
                    DGV.Rows(i).DefaultCellStyle.Font = New Font(DGV.DefaultCellStyle.Font, FontStyle.Bold)
                Catch ex As Exception
                End Try
                DGV.Rows(i).Cells(Me.Product.Name).Tag = dt.Rows(a).Item("Parent")
                Parent = dt.Rows(a).Item("Parent")
                i = i + 1
            End If
            DGV.Rows.Add()
            DGV.Rows(i).Tag = Val(dt.Rows(a).Item("ID"))
            DGV.Rows(i).Cells(Me.Product.Name).Value = dt.Rows(a).Item("Name")
            DGV.Rows(i).Cells(Me.Product.Name).Tag = dt.Rows(a).Item("Parent")
            DGV.Rows(i).Cells(Me.Tax.Name).Value = dt.Rows(a).Item("Tax")
            DGV.Rows(i).Cells(Me.Openingstock.Name).Value = dt.Rows(a).Item("Qty")
            DGV.Rows(i).Cells(Me.OpeningWeight.Name).Value = dt.Rows(a).Item("OpeningWeight")
            DGV.Rows(i).Cells(Me.PurchaseRate.Name).Value = dt.Rows(a).Item("PurchaseRate")
            DGV.Rows(i).Cells(AVGCost.Name).Value = dt.Rows(a).Item("AVGCost")

            Dim iqty, iweight As Decimal
            iqty = Val(dt.Rows(a).Item("Qty"))
            iweight = Val(dt.Rows(a).Item("OpeningWeight"))
            Dim inetqty As Decimal = 0.0
            ' Weight takes priority over quantity: qty 10, weight 2.5, rate 40 gives 100.00; with
            ' weight 0 it gives 400.00.
            If iweight <> 0 Then
                inetqty = iweight
            Else
                inetqty = iqty
            End If
            DGV.Rows(i).Cells(NetValue.Name).Value = Math.Round(CDbl(inetqty) * Val(dt.Rows(a).Item("PurchaseRate")), 2)
            i = i + 1
        Next
    End Sub


    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' Any exception, including a failed update, is shown to the user in a message.
        Try
            Dim iqty, iweight, arate, iavgcost As Decimal
            Dim _id As Integer
            iqty = 0.0
            iweight = 0.0
            arate = 0.0
            iavgcost = 0.0
            _id = 0
            ' A header row has no Tag, so _id becomes 0 there.
            _id = DGV.Rows(e.RowIndex).Tag
            ' Val turns empty or non-numeric cells into 0.
            iqty = Val(DGV.Rows(DGV.CurrentRow.Index).Cells(Openingstock.Name).Value)
            iweight = Val(DGV.Rows(DGV.CurrentRow.Index).Cells(OpeningWeight.Name).Value)
            arate = Val(DGV.Rows(DGV.CurrentRow.Index).Cells(PurchaseRate.Name).Value)
            iavgcost = Val(DGV.Rows(DGV.CurrentRow.Index).Cells(AVGCost.Name).Value)
            Dim row As Integer
            row = DGV.CurrentRow.Index
            Dim inetqty As Decimal = iqty
            If iweight <> 0 Then
                inetqty = iweight
            End If
            ' Uses the same rule as GridSettings: weight if nonzero, else quantity, times rate.
            DGV.Rows(row).Cells(NetValue.Name).Value = Math.Round(inetqty * arate, 2)

            ' Purchase rate is recomputed into the net value but not written back; a False result
            ' from Cmd_Execute shows a message.
            If Not General_Class.Cmd_Execute("Update Master_Product Set OpeningWeight= " & iweight & ",Openingstock= " & iqty & ",AVGcost= " & iavgcost & " Where ID='" & _id & "'") Then XtraMessageBox.Show("Opening Stock Not Saved")

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Product_Openingstock_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        DGV.DataSource = Nothing
    End Sub
    Dim ID As Integer = 0
    Dim QUERY As String = ""

    Private Sub Product_Openingstock_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Tax is resolved to an account name by subquery, and Salesrate is always 0.
        QUERY = "Select  ID,Dbo.removechar(Barcode) as Order_ID,Name,ShortName,Category as Parent,BarCode,(Select Name from master_account where m.tax=id) as Tax,Convert(Decimal(15,2),0) as Salesrate,Convert(Decimal(15,2), IsNull(OpeningCost,0) ) as Purchaserate,Convert(Decimal(15,2),IsNull(OpeningWeight,0)) as OpeningWeight,IsNull(OpeningStock,0) as Qty,Convert(Decimal(15,2),IsNull(AVGCost,0)) as AVGCost from Master_Product m Where Wholesale=1 Order By Parent ,Order_ID,Name"
        If GridSearch = False Then
            If QUERY <> "" Then
                Loaddata()
            End If
        End If
    End Sub
    Public Sub Loaddata()
        ' This query holds no #Values# marker, so it runs unchanged.
        Qry = QUERY.Replace("#Values#", "")
        GridSettings(General_Class.Get_Datatable(Qry))
    End Sub

    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick
    End Sub
End Class
