' Lets a user move sales bills between two lists: estimates (InvoiceType 'ESTIMATE IN SALES') and
' original sales (InvoiceType 'SALES'). Each list is shown in its own grid with a rounded total.
' Both grids are rebuilt from Sales_Header when the form loads and after every conversion attempt.
' A conversion gets a new number from InvoiceID for the target type and asks for confirmation. It
' then renumbers the header row by its ID and the body rows by their old number, so the header
' keeps its lines.
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.Office.Utils

Public Class frmConvertBILL
    ''' <summary>
    ''' Fills the estimate grid, newest number first. Each row's Tag keeps the header ID used later
    ''' for the update, and the account cell's Tag keeps the account ID beside the shown name.
    ''' </summary>
    Public Sub LoadEData()
        EDGV.Rows.Clear()
        Dim dt As New DataTable
        Dim sum As Decimal = 0
        dt = Get_Datatable(" Select id,VNo,Term  ,(Select Name from Master_Account Where ID=S.Account ) as AccountName,Account,InvoiceValue  as Amount from Sales_Header S Where Invoicetype='ESTIMATE IN SALES' oRDER BY dbo.removechar(VNO) desc")
        For I = 0 To dt.Rows.Count - 1
            EDGV.Rows.Add()
            EDGV.Rows(I).Tag = dt.Rows(I)("ID")
            EDGV.Rows(I).Cells(EVNo.Name).Value = dt.Rows(I)("VNo")
            EDGV.Rows(I).Cells(ETerm.Name).Value = dt.Rows(I)("Term")
            EDGV.Rows(I).Cells(EAccount.Name).Value = dt.Rows(I)("AccountName")
            EDGV.Rows(I).Cells(EAccount.Name).Tag = dt.Rows(I)("Account")
            EDGV.Rows(I).Cells(EAmount.Name).Value = dt.Rows(I)("Amount")
            sum += Val(dt.Rows(I)("Amount"))
        Next
        ' Math.Round on a Decimal rounds half to even by default, so a total of 1250.5 shows as
        ' 1250 and 1251.5 shows as 1252.
        TEAmount.Text = Math.Round(sum, 0)
    End Sub


    ''' <summary>
    ''' Same as LoadEData, but for type 'SALES', feeding ODGV and TOAmount.
    ''' </summary>
    Public Sub LoadOData()
        ODGV.Rows.Clear()
        Dim odt As New DataTable
        Dim osum As Decimal = 0
        odt = Get_Datatable(" Select id,VNo,Term  ,(Select Name from Master_Account Where ID=S.Account ) as AccountName,Account,InvoiceValue  as Amount from Sales_Header S Where Invoicetype='SALES'  oRDER BY dbo.removechar(VNO) desc")
        For I = 0 To odt.Rows.Count - 1
            ODGV.Rows.Add()
            ODGV.Rows(I).Tag = odt.Rows(I)("ID")
            ODGV.Rows(I).Cells(OVNo.Name).Value = odt.Rows(I)("VNo")
            ODGV.Rows(I).Cells(OTerm.Name).Value = odt.Rows(I)("Term")
            ODGV.Rows(I).Cells(OAccount.Name).Value = odt.Rows(I)("AccountName")
            ODGV.Rows(I).Cells(OAccount.Name).Tag = odt.Rows(I)("Account")
            ODGV.Rows(I).Cells(OAmount.Name).Value = odt.Rows(I)("Amount")
            osum += Val(odt.Rows(I)("Amount"))
        Next
        TOAmount.Text = Math.Round(osum, 0)
    End Sub

    Private Sub BTN_Move_Next_Click(sender As Object, e As EventArgs) Handles BTN_MoveTo_Original.Click
        If EDGV.CurrentRow Is Nothing Then Exit Sub
        Try
            ' The new number is computed before the prompt so the message can show it. If the user
            ' declines, nothing is written, but the grids still reload.
            Dim NewVno As String = InvoiceID("SALES_1", "SALES_Header", Val(MAINFORM.Username.Tag), "SALES", Val(EDGV.CurrentRow.Cells(EVNo.Name).Tag), Format(Date.Today, "dd/MM/yy"), "")
            Dim TTag1 As Integer = Val(EDGV.CurrentRow.Tag)
            If MsgBox("Confirm To Change From " & EDGV.CurrentRow.Cells(EVNo.Name).Value & " To Orignial Bill No " & NewVno & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Cmd_Execute("Update Sales_Header Set VNo='" & NewVno & "',InvoiceType='SALES' Where ID='" & TTag1 & "'")
                ' Body rows are matched on the old number read from the grid. The grid still holds
                ' that number because it is only reloaded afterwards.
                Cmd_Execute("Update Sales_Body Set VNo='" & NewVno & "' Where VNo='" & EDGV.CurrentRow.Cells(EVNo.Name).Value & "'")
            End If
            LoadEData()
            LoadOData()
        Catch ex As Exception
            MsgBox(ex.Message)
            LoadEData()
            LoadOData()
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the move to original, targeting the estimate type. It has no error handler of its
    ''' own.
    ''' </summary>
    Private Sub BTN_Move_To_Estimate_Click(sender As Object, e As EventArgs) Handles BTN_Move_To_Estimate.Click
        If ODGV.CurrentRow Is Nothing Then Exit Sub
        Dim NewVno As String = InvoiceID("SALES_1", "SALES_Header", Val(MAINFORM.Username.Tag), "ESTIMATE IN SALES", Val(ODGV.CurrentRow.Cells(OVNo.Name).Tag), Format(Date.Today, "dd/MM/yy"), "")
        Dim TTag1 As Integer = Val(ODGV.CurrentRow.Tag)
        If MsgBox("Confirm To Change From " & ODGV.CurrentRow.Cells(OVNo.Name).Value & " To Estimate Bill No " & NewVno & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Cmd_Execute("Update Sales_Header Set VNo='" & NewVno & "',InvoiceType='ESTIMATE IN SALES' Where ID='" & TTag1 & "'")
            Cmd_Execute("Update Sales_Body Set VNo='" & NewVno & "' Where VNo='" & ODGV.CurrentRow.Cells(OVNo.Name).Value & "'")
        End If
        LoadEData()
        LoadOData()
    End Sub


    ''' <summary>
    ''' Both grids are filled on open so either conversion can start at once.
    ''' </summary>
    Private Sub frmConvertBILL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadEData()
        LoadOData()
    End Sub


End Class
