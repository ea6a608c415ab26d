''' <summary>
''' A dialog that fills the BillFor list and reports the user's choice to its caller through
''' DialogResult. On load, Loaddata_Info lists matching accounts first and then appends a fixed set
''' of names; OK and Cancel set the result and close the dialog.
''' </summary>
Public Class Newvoucher

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before Close makes ShowDialog return OK to the caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Public Sub Loaddata_Info()
        Dim DTAct As New DataTable
        ' Clearing first stops a repeated call from adding every entry twice.
        BillFor.Items.Clear()
        ' Each row holds one "PARTYTYPE_ID" string, so PARTYTYPE "C" with ID 12 gives "C_12". Only
        ' accounts whose AccountType is numeric and between 100 and 440 are included.
        DTAct = General_Class.Get_Datatable("select PARTYTYPE + '_' + CONVERT(NVARCHAR(15), ID) FROM MASTER_ACCOUNT WHERE (CONVERT(BIGINT, AccountType ) BETWEEN 100 AND 440) AND (ISNUMERIC(AccountType)=1)")

        ' When the query returns no rows, the list holds only the fixed names below.
        For i As Integer = 0 To DTAct.Rows.Count - 1
            BillFor.Items.Add(DTAct.Rows(i)(0))
        Next

        ' The fixed names always follow the account entries, in this order.
        BillFor.Items.Add("Report")
        BillFor.Items.Add("DayBookEntry")
        BillFor.Items.Add("LABENTRY")
        BillFor.Items.Add("LABREPORT")
        BillFor.Items.Add("DAYCASH")
        BillFor.Items.Add("Ledgeraccount")
        BillFor.Items.Add("USERCASH")
        BillFor.Items.Add("CASH")
        BillFor.Items.Add("BANK")
        BillFor.Items.Add("CUSTOMER_ORDER")
        BillFor.Items.Add("CHITRECEIPT")
        BillFor.Items.Add("CHITPAYMENT")
        BillFor.Items.Add("SALARYPRINT")
        BillFor.Items.Add("LABEL4INCH")
        BillFor.Items.Add("LABEL5INCH")
        BillFor.Items.Add("LABEL8INCH")
        BillFor.Items.Add("POINTSISSUE")
        BillFor.Items.Add("KOTSALES")
        BillFor.Items.Add("Miscellaneous")
        BillFor.Items.Add("PRODUCTGROUPPRINT")
        BillFor.Items.Add("PAWNBROKER")
        BillFor.Items.Add("PAWNRECEIPT")
        BillFor.Items.Add("ACCOUNTSENTRY")
        BillFor.Items.Add("TRANSFERLOCATION")
        BillFor.Items.Add("CHITESTIMATE")

    End Sub

    Private Sub Newvoucher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Loaddata_Info()
    End Sub
End Class
