' Runs one of four e-invoice operations when the dialog loads, chosen by the public Status field:
' generate, IRN update, get e-way bill, or cancel. It then saves the results to the table named by
' TableName and shows them in labels. Load reads the voucher number from LVNO and calls Generate.
' Generate calls a General_Class service method, splits the returned text on double quotes, and
' reads values at fixed positions. Callers must set Status, TableName, LVNO and any transport
' fields before showing the form. Load reads the Gene flag to choose the success or failure
' display.
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class E_InvoiceToolBox
    ''' <summary>
    ''' Success flag written by Generate and read by Load. It is reset at the start of every
    ''' Generate call.
    ''' </summary>
    Dim Gene As Boolean = False
    Dim IRNCode As String = "", AckNo As String = "", AckDate As String = "", EWayBill As String = "", EWayBDate As String = "", SignedInvoice As String = ""
    Dim SignedQRCode As String = "", EwayBillvalid As String = "", Ewaybilldate As String = "", EWayBillNo As String = ""
    ''' <summary>
    ''' Any value other than the four handled strings makes Generate exit early with Gene still
    ''' False, so Load shows the failure message.
    ''' </summary>
    Public Status As String = ""
    ''' <summary>
    ''' Inputs for the IRN-update and e-way calls. In the CancelIRN branch, Irn is overwritten with
    ''' the value stored in the table.
    ''' </summary>
    Public VhDate As String = "", Irn As String = "", Distance As String = "", TransMode As String = "", TransId As String = "", TransName As String = "", TransDocDt As String = "", TransDocNo As String = "", VehNo As String = "", VehType As String = ""
    Public TableName As String = ""
    Dim CancelDate As String = ""
    ''' <summary>
    ''' Doubles single quotes so a value stays inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    Public Sub Generate(ByVal vno As String)
        Gene = False
        Dim Path As String = ""
        If Status = "E-Invoice" Then
            Path = General_Class.EInvoice(vno)
        ElseIf Status = "IRNUpdate" Then
            LStatus.Text = "IRN Details Updating.."
            LShipping.Text = "IRN Details Updating.."
            Path = General_Class.EinvoiceIRNUpdate(vno, VhDate)
        ElseIf Status = "GetEWay" Then
            LStatus.Text = "E-Way Generating"
            LShipping.Text = "E-Way Generating"
            Path = General_Class.EinvoiceGetEWay(vno, Irn, Distance, TransMode, TransId, TransName, TransDocDt, TransDocNo, VehNo, VehType)

        ElseIf Status = "CancelIRN" Then
            LStatus.Text = "Cancel E-Invoice.."
            LShipping.Text = "Cancel E-Invoice.."
            ' Cancellation uses the IRN already saved for this voucher, not whatever the caller
            ' put in Irn.
            Irn = General_Class.SingleString("Select IRNCode from " & TableName & " where vno='" & SqlText(vno) & "'")
            Path = General_Class.EinvoiceIRNCancel(vno, Irn)
        Else
            Exit Sub
        End If
        ' Connection failures are recognised by substring and reported before any parsing, with
        ' Gene left False.
        If Path.Contains("Unable to connect to the remote server") Then
            General_Class.Cus_Msg_Box("Connect Remote Server", "Unable to connect to the remote server", False, "", "OK")
            LError.Text = "Unable to connect to the remote server"
            Exit Sub
        ElseIf Path.Contains("The remote server returned an error: (401) Unauthorized.") Then
            General_Class.Cus_Msg_Box("The remote server returned an error: (401) Unauthorized.", "Server Down ", False, "", "OK")
            LError.Text = "The remote server returned an error: (401) Unauthorized.Server Down Please generate sometime later.."
            Exit Sub
        End If
        ' A CancelIRN response containing "Invoice is not active" still marks the row as
        ' cancelled. Because of the ElseIf, the ErrorMessage check is skipped and control falls
        ' through to the parsing below.
        If Status = "CancelIRN" And Path.Contains("Invoice is not active") = True Then
            If General_Class.Cmd_Execute("Update " & TableName & " Set EInvCancel=N'Yes' Where VNo='" & SqlText(vno) & "'") = True Then
                Gene = True
            End If
        ElseIf Path.Contains("ErrorMessage") Then
            LError.Text = Path
            Exit Sub
        End If
        ' Splitting on Chr(34), the double quote, turns {"a":"b"} into {, a, :, b and }, so quoted
        ' values land at odd indexes. Unquoted numbers sit inside separator pieces such as :123,
        ' which is why some values have commas and colons stripped. Every index below depends on
        ' the response's exact field order.
        Dim str() As String = Path.Split(Chr(34))
        If Status = "CancelIRN" Then
            Try
                ' If the response is too short, the exception is swallowed here, so Gene keeps
                ' whatever the "not active" branch set.
                Me.CancelDate = str(11)
                Me.IRNCode = str(7)

                If General_Class.Cmd_Execute("Update " & TableName & " Set EInvCancel=N'Yes',EInvCancelDate='" & SqlText(Me.CancelDate) & "' Where VNo='" & SqlText(vno) & "'") = True Then
                    Gene = True
                End If
            Catch ex As Exception

            End Try
        Else
            Try
                If Status = "E-Invoice" Then
                    ' E-Invoice and IRN update read the same positions except the e-way date and
                    ' validity, which are 30/32 here and 31/35 in the last branch.
                    Me.IRNCode = str(13)
                    ' Gene is set as soon as the IRN is saved. It is cleared again if the full
                    ' update further down fails.
                    If General_Class.Cmd_Execute("Update " & TableName & " Set IRNCode=N'" & SqlText(Me.IRNCode) & "' Where VNo='" & SqlText(vno) & "'") = True Then
                        Gene = True
                    End If
                    Me.AckDate = str(9).Replace(",", "")
                    Me.AckNo = str(6).Replace(",", "").Replace(":", "")
                    Me.SignedInvoice = str(17)
                    Me.SignedQRCode = str(21)
                    Me.EWayBill = str(28).Replace(",", "").Replace(":", "")
                    Me.Ewaybilldate = str(30).Replace(",", "").Replace(":", "")
                    Me.EwayBillvalid = str(32).Replace(",", "").Replace(":", "")
                ElseIf Status = "GetEWay" Then
                    Me.EWayBill = str(6).Replace(",", "").Replace(":", "")
                    Me.Ewaybilldate = str(9).Replace(",", "").Replace(":", "")
                    Me.EwayBillvalid = str(13).Replace(",", "").Replace(":", "")
                    ' GetEWay writes no IRN, so its success rests only on position 25 reading
                    ' Success.
                    If str(25) = "Success" Then
                        Gene = True
                    End If
                Else
                    Me.IRNCode = str(13)
                    If General_Class.Cmd_Execute("Update " & TableName & " Set IRNCode=N'" & SqlText(Me.IRNCode) & "' Where VNo='" & SqlText(vno) & "'") = True Then
                        Gene = True
                    End If
                    Me.AckDate = str(9).Replace(",", "")
                    Me.AckNo = str(6).Replace(",", "").Replace(":", "")
                    Me.SignedInvoice = str(17)
                    Me.SignedQRCode = str(21)
                    Me.EWayBill = str(28).Replace(",", "").Replace(":", "")
                    Me.Ewaybilldate = str(31).Replace(",", "").Replace(":", "")
                    Me.EwayBillvalid = str(35).Replace(",", "").Replace(":", "")
                End If
            Catch ex As Exception
                ' A parse error clears Gene and skips the full update, but the IRNCode update
                ' above may already have been committed.
                LError.Text = ex.Message
                Gene = False
                Exit Sub
            End Try
            ' A JSON null is read as the text "null", so it is stored and shown as empty.
            If Me.EWayBill = "null" Then
                Me.EWayBill = ""
            End If
            If Me.EwayBillvalid = "null" Then
                Me.EwayBillvalid = ""
            End If
            If Me.Ewaybilldate = "null" Then
                Me.Ewaybilldate = ""
            End If
            Dim strUpdate As String = ""
            ' GetEWay updates only the e-way columns. The other operations rewrite every IRN and
            ' e-way column for the voucher.
            If Status = "GetEWay" Then
                strUpdate = "Update " & TableName & " Set Ewaybillno=N'" & SqlText(Me.EWayBill) & "',EWayBDate=N'" & SqlText(Me.Ewaybilldate) & "',EWayBillValid=N'" & SqlText(Me.EwayBillvalid) & "' Where VNo='" & SqlText(vno) & "'"
            Else
                strUpdate = "Update " & TableName & " Set IRNCode=N'" & SqlText(Me.IRNCode) & "' ,AckNo=N'" & SqlText(Me.AckNo) & "' ,Ewaybillno=N'" & SqlText(Me.EWayBill) & "',EWayBDate=N'" & SqlText(Me.Ewaybilldate) & "',EWayBillValid=N'" & SqlText(Me.EwayBillvalid) & "',SignedInvoice=N'" & SqlText(Me.SignedInvoice) & "' ,SignedQR=N'" & SqlText(Me.SignedQRCode) & "' ,AckDate=N'" & SqlText(Me.AckDate) & "' Where VNo='" & SqlText(vno) & "'"
            End If

            ' A failed update clears Gene, but a successful one never sets it, so success still
            ' depends on the earlier checks.
            If General_Class.Cmd_Execute(strUpdate) = False Then
                Gene = False
            End If


        End If

    End Sub
    ''' <summary>
    ''' Setting DialogResult on a modally shown form closes it.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
    End Sub
    ''' <summary>
    ''' All work runs synchronously inside Load, so the dialog appears only after the service call
    ''' and updates finish.
    ''' </summary>
    Private Sub E_InvoiceToolBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LStatus.Text = "E-Invoice Generating...."
        LStatus.ForeColor = Color.Orange
        Me.OK_Button.Visible = False
        Me.Cancel_Button.Visible = False
        LIRNCode.Text = ""
        LAckDate.Text = ""
        LAckNo.Text = ""
        LSignedQR.Text = ""
        LSignedInvoice.Text = ""
        LEWayBillDate.Text = ""
        LEWayBillNo.Text = ""
        LEwayvalid.Text = ""
        ' LVNO must already hold the voucher number, because it is the key in every statement
        ' Generate runs.
        Me.Generate(LVNO.Text)
        If Gene = True Then
            ' After a cancel, only IRNCode and CancelDate come from the response. The other labels
            ' show whatever those fields still hold.
            If Status = "CancelIRN" Then
                LStatus.Text = "E-Invoice Cancelled Successfully"
                LError.Text = "Cancel Date:" & Me.CancelDate
            Else
                LStatus.Text = "E-Invoice Successfully Generated"
            End If
            LStatus.ForeColor = Color.Green
            LIRNCode.Text = Me.IRNCode
            LAckNo.Text = Me.AckNo
            LAckDate.Text = Me.AckDate
            LEWayBillNo.Text = Me.EWayBill
            LEWayBillDate.Text = Me.Ewaybilldate
            LSignedInvoice.Text = Me.SignedInvoice
            LSignedQR.Text = Me.SignedQRCode
            LEwayvalid.Text = Me.EwayBillvalid
            ' Only one of the two buttons is ever made visible, and it is docked to fill the
            ' button area.
            Me.OK_Button.Dock = DockStyle.Fill
            Me.OK_Button.Visible = True
        Else
            LStatus.Text = "Sorry! We can't Generate E-Invoice...."
            LStatus.ForeColor = Color.Red
            Me.Cancel_Button.Dock = DockStyle.Fill
            Me.Cancel_Button.Visible = True

        End If


    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Close is called explicitly after setting DialogResult. The OK handler relies on
        ' DialogResult alone.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
