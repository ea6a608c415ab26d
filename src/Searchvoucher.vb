Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Public Class Searchvoucher

    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    ''' <summary>
    ''' When set to "LOAD" before the form loads, the load handler also fills the button panel from
    ''' the query held in Me.Tag.
    ''' </summary>
    Public TITLELabel_Tag As String = ""

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the panel with one button per BillName saved for the chosen BillFor, in the
    ''' settings table whose name is AccessibleDescription followed by "_page_settings".
    ''' </summary>
    Private Sub Billfor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BillFor.SelectedIndexChanged
        Dim dt As New DataTable
        ' Runs backwards because disposing a control removes it from Controls, which would shift
        ' the remaining indices in a forward loop.
        For i = PNL_Button.Controls.Count - 1 To 0 Step -1
            PNL_Button.Controls(i).Dispose()
        Next
        PNL_Button.Controls.Clear()
        ' Doubling single quotes keeps a BillFor value such as O'Brien inside the SQL string
        ' literal.
        dt = General_Class.Get_Datatable("select BillName from " & AccessibleDescription & "_page_settings Where Billfor='" & BillFor.Text.Replace("'", "''") & "'")
        If dt Is Nothing Then Exit Sub
        For tr = 0 To dt.Rows.Count - 1
            ' These buttons get no Tag, so clicking one leaves NewBillName.Tag as Nothing.
            Button = New Button
            Button.Text = dt.Rows(tr)(0)
            Button.Name = dt.Rows(tr)(0)
            Button.BackColor = Color.Transparent
            Button.ForeColor = Color.SteelBlue
            Button.FlatAppearance.BorderSize = 1
            Button.TextImageRelation = TextImageRelation.ImageAboveText
            Button.AutoSize = True
            AddHandler Button.Click, New EventHandler(AddressOf Dataload)
            PNL_Button.Controls.Add(Button)
        Next
    End Sub

    ''' <summary>
    ''' Clears and refills the BillFor list, first with accounts whose numeric AccountType is from
    ''' 100 to 440, then with a fixed set of names.
    ''' </summary>
    Public Sub Loaddata_Info()

        Dim Dt_Temp As New DataTable
        BillFor.Items.Clear()
        ' Each item is PARTYTYPE, an underscore and the ID, so a type "SALES" with ID 12 gives
        ' "SALES_12".
        Dt_Temp = General_Class.Get_Datatable("select PARTYTYPE + '_' + CONVERT(NVARCHAR(15), ID) FROM MASTER_ACCOUNT WHERE (CONVERT(BIGINT, AccountType ) BETWEEN 100 AND 440) AND (ISNUMERIC(AccountType)=1)")

        For tr = 0 To Dt_Temp.Rows.Count - 1
            BillFor.Items.Add(Dt_Temp.Rows(tr)(0))
        Next

        BillFor.Items.Add("Report")
        BillFor.Items.Add("DayBookEntry")
        BillFor.Items.Add("LABENTRY")
        BillFor.Items.Add("LABREPORT")
        BillFor.Items.Add("DAYCASH")
        BillFor.Items.Add("Ledgeraccount")
        BillFor.Items.Add("USERCASH")
        BillFor.Items.Add("SHIFTPAYMENT")
        BillFor.Items.Add("SHIFTRECEIPT")
        BillFor.Items.Add("CASH")
        BillFor.Items.Add("BANK")
        BillFor.Items.Add("CUSTOMER_ORDER")
        BillFor.Items.Add("CHITRECEIPT")
        BillFor.Items.Add("CHITPAYMENT")
        BillFor.Items.Add("LABEL4INCH")
        BillFor.Items.Add("LABEL5INCH")
        BillFor.Items.Add("LABEL8INCH")
        BillFor.Items.Add("POINTSISSUE")
        BillFor.Items.Add("KOTSALES")
        BillFor.Items.Add("Miscellaneous")
        BillFor.Items.Add("ORDERFORM")
        BillFor.Items.Add("SALARYPRINT")
        BillFor.Items.Add("PRODUCTGROUPPRINT")
        BillFor.Items.Add("PAWNBROKER")
        BillFor.Items.Add("PAWNRECEIPT")
        BillFor.Items.Add("ACCOUNTSENTRY")
        BillFor.Items.Add("TRANSFERLOCATION")
        BillFor.Items.Add("CHITESTIMATE")
    End Sub
    ''' <summary>
    ''' Shared click handler for every generated button. It copies the button's Name and Tag into
    ''' NewBillName for the caller to read, and setting DialogResult closes a form shown modally.
    ''' The sender's members are resolved late-bound.
    ''' </summary>
    Private Sub Dataload(ByVal sender As Object, ByVal e As EventArgs)
        NewBillName.Text = sender.Name
        NewBillName.Tag = sender.TAG
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub Searchvoucher_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        PNL_Button.Controls.Clear()
        ' The BillFor list is filled before the optional query load.
        Loaddata_Info()
        If TITLELabel_Tag = "LOAD" Then Loaddata()
    End Sub

    ''' <summary>
    ''' Runs the SQL text stored in Me.Tag. Each row needs at least two columns: the first becomes
    ''' the button's text and name, and the second becomes its Tag.
    ''' </summary>
    Public Sub Loaddata()
        Dim dt As New DataTable
        PNL_Button.Controls.Clear()
        dt = General_Class.Get_Datatable(Me.Tag)
        If dt Is Nothing Then Exit Sub
        For tr = 0 To dt.Rows.Count - 1
            Button = New Button
            Button.Text = dt.Rows(tr)(0)
            Button.Name = dt.Rows(tr)(0)
            Button.Tag = dt.Rows(tr)(1)
            Button.BackColor = Color.Transparent
            Button.ForeColor = Color.SteelBlue
            Button.FlatAppearance.BorderSize = 1
            Button.TextImageRelation = TextImageRelation.ImageAboveText
            Button.AutoSize = True
            AddHandler Button.Click, New EventHandler(AddressOf Dataload)
            PNL_Button.Controls.Add(Button)
        Next
    End Sub


End Class
