' Lists bill layouts from GUI_Page_Settings in an accordion, with one header per BillFor group.
' Default layouts show green with a "(Default)" suffix, and the others show red. Clicking a layout
' gets a bill number from its stored query, or asks the user for one, then prepares print info and
' embeds a preview form in PanelControl1. The unset button clears the default flag for every
' layout in the last clicked group and reloads the list.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Public Class frmSET_GUI_BILL
    Private Sub frmSET_GUI_BILL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            UnSET_All_Bill.Text = ""
            UnSET_All_Bill.Tag = ""
            AC.Elements.Clear()
            PanelControl1.Controls.Clear()
            Dim dttab As New DataTable
            ' Rows are sorted by BillFor, so each group's layouts are consecutive and a header is
            ' needed only when the group value changes.
            dttab = General_Class.Get_Datatable("Select Upper(BillFor) as Billfor,BillName,ID,IsNull(SetDefault,0) as SetDefault   from GUI_Page_Settings Order By BillFor,BillName ")
            Dim msg = ""
            Dim i = 0
            For count As Integer = 0 To dttab.Rows.Count - 1
                Try
                    ' msg tracks the current group, and i tracks its header index; for groups A,
                    ' A, B the headers are 0 and 1, and the B row goes under header 1.
                    If msg <> dttab.Rows(count).Item(0) Then
                        msg = dttab.Rows(count).Item(0)
                        If count <> 0 Then
                            i = i + 1

                        End If
                        Dim TBDTB As New Navigation.AccordionControlElement
                        TBDTB.Text = dttab.Rows(count).Item(0).ToString.ToUpper
                        ' A Tag of 0 marks a header, which AC_ElementClick ignores.
                        TBDTB.Tag = 0
                        AC.Elements.Add(TBDTB)
                    End If
                    Dim BILLACCORDION As New Navigation.AccordionControlElement
                    BILLACCORDION.Text = dttab.Rows(count).Item(1).ToString.ToUpper
                    BILLACCORDION.Tag = dttab.Rows(count).Item(2)
                    Dim SETDefaultbill As String = dttab.Rows(count).Item(3)
                    If dttab.Rows(count).Item(3) = True Then
                        BILLACCORDION.Text = BILLACCORDION.Text & "(Default)"
                        BILLACCORDION.Appearance.Normal.ForeColor = Color.Green
                    Else
                        BILLACCORDION.Appearance.Normal.ForeColor = Color.Red
                    End If
                    AC.Elements(i).Elements.Add(BILLACCORDION)
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    Private Sub AC_ElementClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Navigation.ElementClickEventArgs) Handles AC.ElementClick
        ' Val turns a header's 0 Tag into 0, so only layouts with a nonzero ID go on.
        Dim parent As Integer = Val(e.Element.Tag)
        UnSET_All_Bill.Tag = ""
        UnSET_All_Bill.Text = ""
        If parent <> 0 Then
            ' The group name comes from the owning header and is kept for UnSET_All_Bill_Click.
            UnSET_All_Bill.Tag = e.Element.OwnerElement.Text
            UnSET_All_Bill.Text = "UnSET_(" & UnSET_All_Bill.Tag & ")_All_Default_Bill"
            Dim QRY = General_Class.SingleString("select Defaultqueryvno from GUI_Page_Settings Where ID=" & Val(e.Element.Tag))
            ' Defaultqueryvno holds SQL text; running it gives the bill number, and a blank result
            ' makes the user type one.
            Dim LVNO = General_Class.SingleString(QRY)
            If LVNO = "" Then
                LVNO = InputBox("Enter " & e.Element.Text & " BillNo:", e.Element.Text)
            End If

            ' The "(Default)" suffix is removed so the name matches the stored BillName.
            General_Class.Set_Print_GUIReportInfo(e.Element.Text.Replace("(Default)", ""), LVNO, True)
            ' Disposing a child removes it from the collection, so the loop ends once the old
            ' preview is gone.
            Do While PanelControl1.Controls.Count > 0
                PanelControl1.Controls(0).Dispose()
            Loop
            PanelControl1.Controls.Clear()
            Dim frm As New frmPreviewdialog
            frm.MPName.Text = e.Element.Text
            frm.LVNo.Text = LVNO
            frm.PrintPreviewControl1.Document = MAINFORM.PreviewTABOBject.Document
            frm.BillID = MAINFORM.Preview_TAB_BILLLID
            ' A form must have TopLevel False before it can be hosted inside a panel.
            frm.TopLevel = False
            PanelControl1.Controls.Add(frm)
            frm.Show()
        End If


    End Sub

    Private Sub UnSET_All_Bill_Click(sender As Object, e As EventArgs) Handles UnSET_All_Bill.Click
        Dim response = MsgBox("Confirm to UNSet All " & UnSET_All_Bill.Tag & " Default Bills", MsgBoxStyle.YesNo, "UNSET Default Bill")
        If response = MsgBoxResult.No Then
            Exit Sub
        Else

            ' Single quotes are doubled for the SQL literal; the list is rebuilt only when the
            ' update succeeds.
            If General_Class.Cmd_Execute("Update GUI_Page_Settings SET SETDefault=0  Where Billfor='" & Replace(CStr(UnSET_All_Bill.Tag), "'", "''") & "'") = True Then
                frmSET_GUI_BILL_Load(sender, e)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the accordion from the current database state.
    ''' </summary>
    Private Sub BTN_DEFAULT_BILL_Click(sender As Object, e As EventArgs) Handles BTN_DEFAULT_BILL.Click
        frmSET_GUI_BILL_Load(sender, e)
    End Sub
End Class
