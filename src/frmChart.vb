Public Class frmChart
    Dim Condi As String = "", WhereCondi As String = "", Select_Ed As String = ""

    Sub Sales_Type()

        ' Reset so an earlier month filter doesn't carry into Yearly or Monthly.
        WhereCondi = " "
        If ComboBoxEdit1.Text = "Monthly" Then
            Condi = " Datename(MONTH,Date) "
        ElseIf ComboBoxEdit1.Text = "Yearly" Then
            Condi = " Datename(Year,Date) "
        Else
            Condi = " Datename(Day,Date) "
            ' Any other combo text is taken as a month name, which must match what Datename
            ' returns on the server.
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
            ' This filter only works if the outer query aliases its table as M with a VNo column;
            ' the month is read from the matching Sales_Header row.
            WhereCondi = " Where (Select Datename(MONTH,Date) from Sales_Header Where M.VNo =VNo)='" & Replace(ComboBoxEdit1.Text, "'", "''") & "'"
        End If
        ChartType.Text = "Product Sales Chart"

    End Sub

    Private Sub frmChart_Load(sender As Object, e As EventArgs) Handles MyBase.Load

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

        ' The combo handler uses this to redraw the same chart.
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

End Class
