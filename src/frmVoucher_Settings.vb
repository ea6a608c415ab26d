''' <summary>
''' Lists the bill page settings for a chosen target and bill type in a grid, lets the user edit
''' them and writes them back. On load, the BILLFOR list is filled with account entries and fixed
''' names. Changing BILLFOR or Billtype reloads the grid from the matching settings table. Save
''' updates each grid row by its ID. Grid loading and saving both stop unless Billtype is EVSANO or
''' GUI. Dragging the title label moves the borderless window.
''' </summary>
Public Class frmVoucher_Settings

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Posts WM_NCLBUTTONDOWN with HTCAPTION, so Windows treats the press as a drag on the
            ' caption and moves the form; the label's capture is released first so the window can
            ' take the mouse.
            Dim msg As Message = Message.Create(Me.Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
    Private Sub PRINTER2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BILLFOR.SelectedIndexChanged, Billtype.TextChanged
        ' Billtype text becomes part of the table name, so only these two values go on. The grid
        ' reloads when either BILLFOR or Billtype changes.
        If Not (Billtype.Text = "EVSANO" Or Billtype.Text = "GUI") Then
            Exit Sub
        End If
        Dim dt As New DataTable
        ' Cleared before the query, so a failed query leaves an empty grid and the error is
        ' shown to the user.
        DGrid.Rows.Clear()
        Try
            ' Null copies read as 1 and a null print type reads as Print. BILLFOR is quoted with
            ' its apostrophes doubled.
            dt = Get_Datatable("select ID,Billname,setdefault,isnull(copy,1) as copy,isnull(printtype,'Print') as Printtype  from " & Billtype.Text & "_page_settings Where Billfor='" & Replace(BILLFOR.Text, "'", "''") & "'")
            For i = 0 To dt.Rows.Count - 1
                DGrid.Rows.Add()
                ' Row i of the grid matches row i of the table because the grid was emptied before
                ' the loop.
                DGrid.Rows(i).Cells("BID").Value = dt.Rows(i).Item("ID")
                DGrid.Rows(i).Cells("BNAME").Value = dt.Rows(i).Item("Billname")
                ' A stored -1 shows as 1 and 0 stays 0; non-numeric text gives 0 through Val.
                DGrid.Rows(i).Cells("BSETDEFAULT").Value = Math.Abs(Val(dt.Rows(i).Item("SETDEFAULT")))
                DGrid.Rows(i).Cells("BPRINTTYPE").Value = dt.Rows(i).Item("PRINTTYPE")
                DGrid.Rows(i).Cells("BCOPY").Value = dt.Rows(i).Item("COPY")
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Sub Loaddata_Info()
        Dim dt As New DataTable
        BILLFOR.Items.Clear()
        ' Only accounts with a numeric AccountType from 100 to 440 are listed, each shown as
        ' PARTYTYPE_ID.
        dt = Get_Datatable("select PARTYTYPE + '_' + CONVERT(NVARCHAR(15), ID) FROM MASTER_ACCOUNT WHERE (CONVERT(BIGINT, AccountType ) BETWEEN 100 AND 440) AND (ISNUMERIC(AccountType)=1)")
        For i = 0 To dt.Rows.Count - 1
            BILLFOR.Items.Add(dt.Rows(i).Item(0))
        Next
        ' The fixed targets always follow the account entries, in this order.
        BILLFOR.Items.Add("Report")
        BILLFOR.Items.Add("DayBookEntry")
        BILLFOR.Items.Add("LABENTRY")
        BILLFOR.Items.Add("LABREPORT")
        BILLFOR.Items.Add("DAYCASH")
        BILLFOR.Items.Add("Ledgeraccount")
        BILLFOR.Items.Add("USERCASH")
        BILLFOR.Items.Add("CASH")
        BILLFOR.Items.Add("BANK")
        BILLFOR.Items.Add("CUSTOMER_ORDER")
        BILLFOR.Items.Add("CHITRECEIPT")
        BILLFOR.Items.Add("CHITPAYMENT")
        BILLFOR.Items.Add("ORDERFORM")
        BILLFOR.Items.Add("SALARYPRINT")
        BILLFOR.Items.Add("LABEL4INCH")
        BILLFOR.Items.Add("LABEL5INCH")
        BILLFOR.Items.Add("LABEL8INCH")
        BILLFOR.Items.Add("POINTSISSUE")
        BILLFOR.Items.Add("KOTSALES")
        BILLFOR.Items.Add("Miscellaneous")
        BILLFOR.Items.Add("PRODUCTGROUPPRINT")
        BILLFOR.Items.Add("PAWNBROKER")
        BILLFOR.Items.Add("PAWNRECEIPT")
        BILLFOR.Items.Add("ACCOUNTSENTRY")
        BILLFOR.Items.Add("TRANSFERLOCATION")
        BILLFOR.Items.Add("CHITESTIMATE")


    End Sub
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        Dim VALUE As Boolean = False
        If Not (Billtype.Text = "EVSANO" Or Billtype.Text = "GUI") Then
            Exit Sub
        End If

        Try
            For i = 0 To DGrid.Rows.Count - 1
                ' Each row is matched by its ID. VALUE keeps only the result of the last update,
                ' and that result alone decides the success message.
                VALUE = Cmd_Execute("UPDATE " & Billtype.Text & "_page_settings SET SetDefault='" & Val(DGrid.Rows(i).Cells("BSetDefault").Value) & "',Copy='" & Replace(CStr(DGrid.Rows(i).Cells("BCopy").Value), "'", "''") & "',Printtype ='" & Replace(CStr(DGrid.Rows(i).Cells("BPrinttype").Value), "'", "''") & "' WHERE ID='" & Replace(CStr(DGrid.Rows(i).Cells("BID").Value), "'", "''") & "'")
            Next
        Catch ex As Exception
            VALUE = False
            MsgBox(ex.Message)
        End Try

        ' If the grid has no rows, VALUE stays False and no message is shown.
        If VALUE = True Then
            MsgBox("Update Succeed")
        End If
    End Sub

    Private Sub frmVoucher_Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Loaddata_Info()
    End Sub
    Private Sub DGrid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrid.CellEndEdit

        ' Short entries in the fifth column are expanded by their first letter, so "t" becomes
        ' PreviewOnTab, "d" PreviewOnDialog and "p" Print. Other text is left as typed.
        If e.ColumnIndex = 4 AndAlso DGrid.CurrentCell.Value IsNot Nothing Then
            If DGrid.CurrentCell.Value.ToString.ToLower.StartsWith("t") Then
                DGrid.CurrentCell.Value = "PreviewOnTab"
            ElseIf DGrid.CurrentCell.Value.ToString.ToLower.StartsWith("d") Then
                DGrid.CurrentCell.Value = "PreviewOnDialog"
            ElseIf DGrid.CurrentCell.Value.ToString.ToLower.StartsWith("p") Then
                DGrid.CurrentCell.Value = "Print"
            End If
        End If
    End Sub
End Class
