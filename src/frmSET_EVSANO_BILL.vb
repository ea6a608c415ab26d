''' <summary>
''' Fills an accordion from EVSANO_Page_Settings, with one upper-cased BillFor group per header and
''' each bill under it, showing defaults in green. Clicking a bill resolves its printer and finds
''' its bill number, either from the row's stored query or by asking the user. It passes that to
''' Set_Print_EVSANOReportInfo and keeps the returned text in PRINTTEXT. The clicked group's name is
''' kept in UnSET_All_Bill.Tag, which the unset action uses to clear that group's defaults and
''' reload. Clicking LabelControl1 sends PRINTTEXT raw to the resolved printer, so a bill should be
''' clicked first.
''' </summary>
Public Class frmSET_EVSANO_BILL
    Private Sub frmSET_EVSANO_BILL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any error is shown to the user and may leave the list partly filled or empty.
        Try
            UnSET_All_Bill.Text = ""
            UnSET_All_Bill.Tag = ""
            ' Clearing first lets this handler be rerun after an unset or from BTN_DEFAULT_BILL
            ' without duplicating elements.
            AC.Elements.Clear()
            Dim DT As New DataTable
            DT = Get_Datatable("Select upper(BillFor) as BillFor,BillName,ID,IsNull(SetDefault,0) as SetDefault   from EVSANO_Page_Settings Order By BillFor,BillName ")
            Dim h As String = ""
            Dim FIXCAT, FIXCOLOR As String
            Dim CMAIN, CSUB As Int32
            CMAIN = -1
            For i = 0 To DT.Rows.Count - 1
                ' Rows come sorted by BillFor, so each change of value starts a new group, and
                ' CMAIN points at it; for example, rows A, A, B go to groups 0, 0, 1.
                If h <> DT.Rows(i)(0) Then
                    h = DT.Rows(i)(0)
                    CMAIN += 1
                    Dim Emain As New DevExpress.XtraBars.Navigation.AccordionControlElement()
                    Emain.Text = DT.Rows(i)(0).ToString.ToUpper
                    ' Tag 0 marks a header, which the click handler then ignores.
                    Emain.Tag = 0
                    AC.Elements.Add(Emain)
                End If
                Dim ESub As New DevExpress.XtraBars.Navigation.AccordionControlElement()
                ESub.Text = DT.Rows(i)(1).ToString.ToUpper
                ' The row ID is kept here and read back on click.
                ESub.Tag = DT.Rows(i)(2)
                FIXCAT = DT.Rows(i)(3)
                If DT.Rows(i)(3) = True Then
                    ESub.Text &= "(Default)"
                    ESub.Appearance.Normal.ForeColor = Color.Green
                Else
                    ESub.Appearance.Normal.ForeColor = Color.Red
                End If

                AC.Elements(CMAIN).Elements.Add(ESub)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Bill List")
        End Try
    End Sub


    Private Sub AC_ElementClick(sender As Object, e As DevExpress.XtraBars.Navigation.ElementClickEventArgs) Handles AC.ElementClick
        Dim BILLID As Integer = Val(e.Element.Tag)
        UnSET_All_Bill.Tag = ""
        UnSET_All_Bill.Text = ""
        If BILLID <> 0 Then
            Dim QUERYSTRING, BILLNO, VNO As String
            ' OwnerElement is the group header, whose upper-cased BillFor text the unset query
            ' later matches.
            UnSET_All_Bill.Tag = e.Element.OwnerElement.Text
            UnSET_All_Bill.Text = "UnSET_(" & UnSET_All_Bill.Tag & ")_All_Default_Bill"
            QUERYSTRING = SingleString("select Defaultqueryvno from EVSANO_Page_Settings Where ID=" & Val(e.Element.Tag))
            Printername.Text = SingleString("Select PrinterName from EVSANO_Page_Settings Where ID='" & Val(e.Element.Tag) & "'")

            ' Any other printer name is taken as the printer itself, as EVSANO_Voucher prints to it.
            If Printername.Text = "Printer1" Then
                Printertext.Text = My.Settings.PRINTER1
            ElseIf Printername.Text = "Printer2" Then
                Printertext.Text = My.Settings.PRINTER2
            ElseIf Printername.Text = "Printer3" Then
                Printertext.Text = My.Settings.PRINTER3
            ElseIf Printername.Text = "Printer4" Then
                Printertext.Text = My.Settings.PRINTER4
            ElseIf Printername.Text = "Printer5" Then
                Printertext.Text = My.Settings.PRINTER5
            Else
                Printertext.Text = Printername.Text
            End If


            ' Defaultqueryvno holds a SQL query whose single result is the bill number; an empty
            ' result falls back to asking the user.
            BILLNO = SingleString(QUERYSTRING)
            If BILLNO = "" Then BILLNO = InputBox("Enter " & e.Element.Text & " BillNo:", e.Element.Text, "")
            Dim PDFFILENAME As String = ""
            ' Strips the "(Default)" suffix added at load, so only the bill name is passed.
            PDFFILENAME = Set_Print_EVSANOReportInfo(e.Element.Text.Replace("(Default)", ""), BILLNO, True)
            Me.PRINTTEXT.Text = PDFFILENAME
        End If


    End Sub


    Private Sub UnSET_All_Bill_Click(sender As Object, e As EventArgs) Handles UnSET_All_Bill.Click

        If MsgBox("Confirm to UNSet All " & UnSET_All_Bill.Tag & " Default Bills", MsgBoxStyle.YesNo, "UNSET Default Bill") = vbYes Then
            ' Quotes in the group name are doubled, and the list reloads only when Cmd_Execute
            ' reports success.
            If Cmd_Execute("Update EVSANO_Page_Settings SET SETDefault=0  Where Billfor='" & Replace(CStr(UnSET_All_Bill.Tag), "'", "''") & "'") Then
                frmSET_EVSANO_BILL_Load(sender, e)
            End If
        End If

    End Sub

    Private Sub BTN_DEFAULT_BILL_Click(sender As Object, e As EventArgs) Handles BTN_DEFAULT_BILL.Click
        frmSET_EVSANO_BILL_Load(sender, e)
    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click
        ' Sends the text kept from the last bill click, which is empty until a bill has been
        ' clicked.
        RawPrinterHelper.SendStringToPrinter(Printertext.Text, Me.PRINTTEXT.Text)
    End Sub
End Class
