''' <summary>
''' Draws bar charts of sales totals on ChartControl1 from SQL text built at run time. Each chart
''' method first calls its matching *_Type routine, which sets the shared fragments Condi (period
''' expression) and WhereCondi (filter) that the query then concatenates, so that call must come
''' first. Select_Ed keeps the Name of the chart item last drawn, so a change in ComboBoxEdit1
''' redraws that same chart with the new period.
''' </summary>
Public Class frmChart
    Dim Condi As String = "", WhereCondi As String = "", Select_Ed As String = ""

    Sub Sales_Type()

        ' Reset on every call so that Monthly and Yearly show all rows and no filter from an
        ' earlier month choice is left behind.
        WhereCondi = " "
        If ComboBoxEdit1.Text = "Monthly" Then
            Condi = " Datename(MONTH,Date) "
        ElseIf ComboBoxEdit1.Text = "Yearly" Then
            Condi = " Datename(Year,Date) "
        Else
            ' Any text other than Monthly or Yearly is taken as a month name: rows are grouped by
            ' day of the month and filtered to that month, with quotes doubled to keep the text
            ' inside the SQL literal.
            Condi = " Datename(Day,Date) "
            WhereCondi = " Where Datename(MONTH,Date)='" & Replace(ComboBoxEdit1.Text, "'", "''") & "'"
        End If
        ChartType.Text = "Sales Chart"

    End Sub

    Sub Product_Sales_Type()

        WhereCondi = " "
        If ComboBoxEdit1.Text = "Monthly" Then
            Condi = " Datename(MONTH,Date) "
        ElseIf ComboBoxEdit1.Text = "Yearly" Then
            Condi = " Datename(Year,Date) "
        Else
            Condi = " Datename(Day,Date) "
            ' The month comes from the Sales_Header row with the same VNo, and M is the Sales_Body
            ' alias in Product_Sales_Chart's inner query, so this fragment only works inside that
            ' query.
            WhereCondi = " Where (Select Datename(MONTH,Date) from Sales_Header Where M.VNo =VNo)='" & Replace(ComboBoxEdit1.Text, "'", "''") & "'"
        End If
        ChartType.Text = "Product Sales Chart"

    End Sub

    Private Sub frmChart_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set before drawing so that a later period change redraws the sales chart.
        Select_Ed = Btn_Saleschart.Name
        Sales_Chart()

    End Sub

    Private Sub Chart_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles Btn_Saleschart.ItemClick, Product_Sales.ItemClick

        If e.Item.Name = Btn_Saleschart.Name Then
            Sales_Chart()
        End If
        If e.Item.Name = Product_Sales.Name Then
            Product_Sales_Chart()
        End If

        Select_Ed = e.Item.Name

    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged

        If Btn_Saleschart.Name = Select_Ed Then
            Sales_Chart()
        End If
        If Product_Sales.Name = Select_Ed Then
            Product_Sales_Chart()
        End If
    End Sub

    ''' <summary>
    ''' Sales per period from Sales_Header (sum of NetAmount), by year, by month or by day of the month
    ''' chosen in ComboBoxEdit1, drawn as one bar series.
    ''' </summary>
    Sub Sales_Chart()
        Sales_Type()
        ' Condi is used in both the select list and Group By, and Order By Min(Date) puts periods
        ' in calendar order rather than in alphabetical order of their names.
        Dim Dt As DataTable = General_Class.Get_Datatable("Select " & Condi & " as Period,Convert(Decimal(15,2),Sum(IsNull(NetAmount,0))) as Amount from Sales_Header " & WhereCondi & " Group By " & Condi & " Order By Min(Date)")
        ChartControl1.Series.Clear()
        Dim SalesSeries As New DevExpress.XtraCharts.Series("Sales", DevExpress.XtraCharts.ViewType.Bar)
        If Dt IsNot Nothing Then
            For i As Integer = 0 To Dt.Rows.Count - 1
                ' Appending "" turns a DBNull into an empty string, and Val then gives 0 for it.
                SalesSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Dt.Rows(i)("Period") & "", Val(Dt.Rows(i)("Amount") & "")))
            Next
        End If
        ChartControl1.Series.Add(SalesSeries)
        ChartControl1.Refresh()
    End Sub

    ''' <summary>
    ''' Sales of each product per period: Sales_Body lines (sum of NetAmount) by the date of their
    ''' Sales_Header bill, one bar series a product.
    ''' </summary>
    Sub Product_Sales_Chart()
        Product_Sales_Type()
        ' Rows with a null Period, such as lines with no matching header, are dropped; ordering by
        ' Min(SDate) then Product keeps each product's periods in date order.
        Dim Dt As DataTable = General_Class.Get_Datatable("Select Product,Period,Convert(Decimal(15,2),Sum(Amount)) as Amount from (Select IsNull((Select Name from Master_Product Where ID=M.Product),'') as Product,(Select " & Condi & " from Sales_Header Where M.VNo=VNo) as Period,(Select Date from Sales_Header Where M.VNo=VNo) as SDate,IsNull(M.NetAmount,0) as Amount from Sales_Body M " & WhereCondi & ")T Where Period Is Not Null Group By Product,Period Order By Min(SDate),Product")
        ChartControl1.Series.Clear()
        If Dt IsNot Nothing Then
            For i As Integer = 0 To Dt.Rows.Count - 1
                Dim ProductSeries As DevExpress.XtraCharts.Series = Nothing
                ' Looks up the series by product name, so each product gets exactly one series,
                ' created when its first row appears.
                For Each S As DevExpress.XtraCharts.Series In ChartControl1.Series
                    If S.Name = Dt.Rows(i)("Product") & "" Then ProductSeries = S
                Next
                If ProductSeries Is Nothing Then
                    ProductSeries = New DevExpress.XtraCharts.Series(Dt.Rows(i)("Product") & "", DevExpress.XtraCharts.ViewType.Bar)
                    ChartControl1.Series.Add(ProductSeries)
                End If
                ProductSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Dt.Rows(i)("Period") & "", Val(Dt.Rows(i)("Amount") & "")))
            Next
        End If
        ChartControl1.Refresh()
    End Sub

End Class
