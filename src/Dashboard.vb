' Loads every product row with an Amount column computed in SQL into the grid, sizes the other
' columns relative to the first column, then groups the rows by their group name with all groups
' expanded.
Imports DevExpress.XtraCharts

Public Class Dashboard


    Private Sub Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
       
        Dim Dt As New DataTable
        ' Amount is Quantity times Salesrate per row, for example 4 × 2.5 gives 10.
        dt = Get_Datatable("select Name,Parent as Groupname,Quantity,Salesrate,Quantity*Salesrate as Amount  from Master_Product ")
        GridControl1.DataSource = dt

        Try
            ' Any failure here, such as fewer than five columns, is swallowed and leaves the grid
            ' ungrouped.
            GridView1.Columns(0).Width = GridView1.Columns(0).VisibleWidth * 0.75
            GridView1.Columns(1).Width = GridView1.Columns(0).VisibleWidth * 0.5
            GridView1.Columns(2).Width = GridView1.Columns(0).VisibleWidth * 0.25
            GridView1.Columns(3).Width = GridView1.Columns(0).VisibleWidth * 0.25
            GridView1.Columns(4).Width = GridView1.Columns(0).VisibleWidth * 0.5

            GridView1.Columns(1).Group()
            GridView1.ExpandAllGroups()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        GridView1.AddNewRow()
    End Sub
End Class
