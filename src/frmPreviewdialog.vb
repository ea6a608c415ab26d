' A print-preview dialog that shows a document and lets the user change the stored print settings
' of one GUI_Page_Settings row, chosen by BillID. On load it reads that row's Copy, PrintType and
' SetDefault values and shows them on the buttons. Each button handler writes one column back
' through General_Class.Cmd_Execute and updates its button only when that call returns True. The
' VNo label either edits the row's stored query or refreshes the preview for a typed voucher
' number.
Imports DevExpress.XtraEditors
Public Class frmPreviewdialog
    ''' <summary>
    ''' ID of the settings row that every query here reads or writes; it must be set before the form
    ''' loads, because Load reads it only once.
    ''' </summary>
    Public BillID As Integer = 0
    ''' <summary>
    ''' Cached copy count, offered as the default answer when the copy count is edited.
    ''' </summary>
    Private Copy As Integer = 0
    Private PrintType As String = ""

    Private Sub BTN_Print_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Print.Click
        Dim printdialog1 As New PrintDialog
        If printdialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only the printer name is taken from the dialog; other choices made there are not
            ' copied to the document.
            PrintPreviewControl1.Document.PrinterSettings.PrinterName = printdialog1.PrinterSettings.PrinterName
            ' Printed through the program's printer controller (Mono: the preview control leaves its own on the document).
            PrintPreviewControl1.Document.PrintController = New PrinterPageController
            PrintPreviewControl1.Document.Print()
        End If

    End Sub

    Private Sub BTN_DEFAULT_BILL_Click(sender As System.Object, e As System.EventArgs) Handles BTN_DEFAULT_BILL.Click
        Dim value As Integer
        If MsgBox("Confirm to " & BTN_DEFAULT_BILL.ToolTip, MsgBoxStyle.YesNo) = vbYes Then
            value = 0
            ' The ToolTip names the action the button will take: "DEFAULT BILL" writes 1, and
            ' "UNSET DEFAULT BILL" writes 0.
            If BTN_DEFAULT_BILL.ToolTip = "DEFAULT BILL" Then value = 1

            If General_Class.Cmd_Execute("Update  GUI_Page_Settings SET SetDefault=" & value & "  Where ID='" & BillID & "'") Then
                ' The button switches to the opposite state only after a successful update, using
                ' the same texts Load shows for 0 and non-zero.
                If BTN_DEFAULT_BILL.ToolTip = "UNSET DEFAULT BILL" Then
                    BTN_DEFAULT_BILL.Text = "SET DEFAULT BILL"
                    BTN_DEFAULT_BILL.ToolTip = "DEFAULT BILL"
                    BTN_DEFAULT_BILL.ForeColor = Color.Red
                Else
                    BTN_DEFAULT_BILL.Text = "DEFAULT BILL"
                    BTN_DEFAULT_BILL.ForeColor = Color.Green
                    BTN_DEFAULT_BILL.ToolTip = "UNSET DEFAULT BILL"
                End If
            End If

        End If

    End Sub

    Private Sub frmPreviewdialog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any failure while reading is swallowed, so the buttons keep their designer texts.
        Try
            Copy = General_Class.SingleInteger("Select Copy  from GUI_Page_Settings  Where ID='" & BillID & "'", False)
            PrintType = General_Class.SingleString("Select PrintType  from GUI_Page_Settings  Where ID='" & BillID & "'")
            BTN_Copy.Text = "COPY:" & Copy
            BTN_Print_TYPE.Text = "(P/T/D) Print Type:" & PrintType
            Dim val = General_Class.SingleInteger("Select SetDefault  from GUI_Page_Settings  Where ID='" & BillID & "'", False)
            ' Any non-zero SetDefault counts as default.
            If val = 0 Then
                BTN_DEFAULT_BILL.Text = "SET DEFAULT BILL"
                BTN_DEFAULT_BILL.ToolTip = "DEFAULT BILL"
                BTN_DEFAULT_BILL.ForeColor = Color.Red
            Else
                BTN_DEFAULT_BILL.Text = "DEFAULT BILL"
                BTN_DEFAULT_BILL.ForeColor = Color.Green
                BTN_DEFAULT_BILL.ToolTip = "UNSET DEFAULT BILL"
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BTN_Copy_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Copy.Click
        Dim copyText = InputBox("Enter No of Print Copy", "Print Copy", Copy)
        ' Val reads the leading number, so "3 copies" gives 3, while empty or non-numeric text
        ' gives 0 and is ignored; CInt rounds 2.5 to 2.
        If (Not Val(copyText) = 0) Then
            If General_Class.Cmd_Execute("Update  GUI_Page_Settings SET Copy=" & CInt(Val(copyText)) & "  Where ID='" & BillID & "'") Then
                Copy = CInt(Val(copyText))
                BTN_Copy.Text = "Print Copy:" & Copy
            End If
        End If
    End Sub

    Private Sub BTN_Print_TYPE_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Print_TYPE.Click
        Try
            Dim val = InputBox("P->(P)rint" & vbNewLine & "T->PreviewOn(T)ab" & vbNewLine & "D->PreviewOn(D)ialog" & vbNewLine & " Print Type?", "Print Type")
            ' Only the first letter counts, ignoring case; any other first letter leaves PrintType
            ' unchanged, and the current value is written again.
            If (Not val = "") Then
                val = val.ToLower
                If val.StartsWith("t") Then
                    PrintType = "PreviewOnTab"
                ElseIf val.StartsWith("d") Then
                    PrintType = "PreviewOnDialog"
                ElseIf val.StartsWith("p") Then
                    PrintType = "Print"
                End If
                If General_Class.Cmd_Execute("Update  GUI_Page_Settings SET Printtype='" & PrintType & "'  Where ID='" & BillID & "'") Then
                    BTN_Print_TYPE.Text = "(P/T/D) Print Type:" & PrintType
                End If

            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LabelControl1_Click(sender As System.Object, e As System.EventArgs) Handles LVNo.Click
        Dim VNo = InputBox("Enter VNo", "VNo")
        ' Typing "editquery", ignoring spaces and case, edits the stored Defaultqueryvno instead
        ' of setting a voucher number; single quotes are doubled before the update.
        If VNo.Replace(" ", "").ToLower.Contains("editquery") Then
            Dim querystring = InputBox("Enter Query", "Query", General_Class.SingleString("select Defaultqueryvno from GUI_Page_Settings Where ID='" & BillID & "'"))
            If General_Class.Cmd_Execute("Update GUI_Page_Settings SET Defaultqueryvno='" & querystring.Replace("'", "''") & "'  Where id=" & BillID) Then
                MsgBox("Query Updated")
            End If
        Else
            LVNo.Text = VNo
            ' With BillID 0 the preview is left unchanged.
            Dim Fid As Integer = Val(BillID)
            If Not Fid = 0 Then
                Dim V_No As String = LVNo.Text

                ' MPName's text has "(Default)" removed first, and the main form's preview
                ' document is read only after this call has run with the new voucher number.
                General_Class.Set_Print_GUIReportInfo(MPName.Text.Replace("(Default)", ""), V_No, True)
                PrintPreviewControl1.Document = My.Forms.MAINFORM.PreviewTABOBject.Document
            End If
        End If
    End Sub

End Class
