' The MAINFORM partial opens voucher entry windows as MDI children and switches the ribbon between
' its logged-out and logged-in states. Each voucher opener looks up the account ID for the given
' account type, tags the new window with the running s_NO counter, adds it to PurchaseList or
' SalesList, and shows it inside this form. LOGINDETAILS shows the company menus, then calls
' LOADSETTINGS, LoadRights and LoadAdmin in that order. LoadRights first runs HideRights to hide
' every page, group and item listed as visible in MENU_SETTINGS, then re-shows only those granted
' to the current user type for the current company. LOGOUTDETAILS reverses the menu visibility and
' clears open documents and the main panel.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports DevExpress.Utils

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The printer dialog is modal, and only an OK result reports success; any other way of closing
    ''' it shows nothing.
    ''' </summary>
    Private Sub PrinterName_ButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles BTNPrinters.ItemClick
        Dim frm As New PRINTERFORM
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MsgBox("Stored Successfully")
        End If
    End Sub
    ''' <summary>
    ''' Salestype.Text joins the table prefix to the looked-up ID, so SalesInfo "PS" with account ID
    ''' 7 gives "PS_7".
    ''' </summary>
    Sub Physicalstock(ByVal SalesInfo As String, ByVal ID As Integer, Optional ByVal access As String = "", Optional ByVal VNO As String = "", Optional ByVal StrName As String = "")
        Dim frm As New Master_Physicalstock_Jwellary
        frm.Salestype.Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID, False)
        frm.Salestype.Text = SalesInfo & "_" & frm.Salestype.Tag
        ' The button caption is the account name for the same account type that supplied the ID
        ' above.
        frm.BTN_TYPE.Text = General_Class.SingleString("SELECT NAME FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID)
        frm.BTN_TYPE.Tag = SalesInfo
        frm.TABLE = SalesInfo
        frm.Text = StrName
        ' The tag is taken before the increment, so with s_NO at 3 this window is tagged 3 and the
        ' next one opened gets 4.
        frm.Tag = s_NO
        PurchaseList.Add(frm)
        s_NO = s_NO + 1
        frm.AccessibleName = access
        ' With no access value the description falls back to the caption StrName; otherwise it
        ' carries VNO.
        If access = "" Then
            frm.AccessibleDescription = frm.Text
        Else
            frm.AccessibleDescription = VNO
        End If
        ' MdiParent is set before Show so the window opens inside the main form.
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Sub PurchaseGroup(ByVal SalesInfo As String, ByVal ID As Integer, Optional ByVal access As String = "", Optional ByVal VNO As String = "", Optional ByVal StrName As String = "")
        ' Only this opener also changes the main form's own caption.
        Me.Text = "PURCHASE"
        Dim frm As New Main_Purchase
        ' Main_Purchase takes the type ID and text through Salestype_Tag and Salestype_Text rather
        ' than through a Salestype control.
        frm.Salestype_Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID, False)
        frm.Salestype_Text = SalesInfo & "_" & frm.Salestype_Tag
        frm.BTN_Newpurchase.Text = General_Class.SingleString("SELECT NAME FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID)
        frm.BTN_Newpurchase.Tag = SalesInfo
        frm.Text = StrName
        frm.Tag = s_NO
        ' Purchase, purchase order and physical stock windows all share PurchaseList and the
        ' single s_NO counter with the sales windows.
        PurchaseList.Add(frm)
        s_NO = s_NO + 1
        frm.AccessibleName = access
        If access = "" Then
            frm.AccessibleDescription = frm.Text
        Else
            frm.AccessibleDescription = VNO
        End If
        frm.MdiParent = Me

        frm.Show()
    End Sub
    Sub PurchaseOrderGroup(ByVal SalesInfo As String, ByVal ID As Integer, Optional ByVal access As String = "", Optional ByVal VNO As String = "", Optional ByVal StrName As String = "")
        ' This opener follows the same steps as PurchaseGroup but leaves the main form's caption
        ' unchanged.
        Dim frm As New Main_Purchaseorder
        frm.Salestype_Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID, False)
        frm.Salestype_Text = SalesInfo & "_" & frm.Salestype_Tag
        frm.BTN_TYPE.Text = General_Class.SingleString("SELECT NAME FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID)
        frm.BTN_TYPE.Tag = SalesInfo
        frm.Text = StrName
        frm.Tag = s_NO
        PurchaseList.Add(frm)
        s_NO = s_NO + 1
        frm.AccessibleName = access
        If access = "" Then
            frm.AccessibleDescription = frm.Text
        Else
            frm.AccessibleDescription = VNO
        End If
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Sub SalesGroup(ByVal SalesInfo As String, ByVal ID As Integer, Optional ByVal access As String = "", Optional ByVal VNO As String = "", Optional ByVal StrName As String = "")
        ' Sales windows get only the account ID; no account name is looked up for a button
        ' caption.
        Dim frm As New MASTER_SALES_JWELLS
        frm.Salestype.Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID, False)
        frm.Salestype.Text = SalesInfo & "_" & frm.Salestype.Tag
        frm.TABLE = SalesInfo
        frm.Text = StrName
        frm.Tag = s_NO
        SalesList.Add(frm)
        s_NO = s_NO + 1
        frm.AccessibleName = access
        If access = "" Then
            frm.AccessibleDescription = frm.Text
        Else
            frm.AccessibleDescription = VNO
        End If
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Sub SalesRETURNGroup(ByVal SalesInfo As String, ByVal ID As Integer, Optional ByVal access As String = "", Optional ByVal VNO As String = "", Optional ByVal StrName As String = "")
        Dim frm As New Master_Salesreturn_Jwellary
        frm.Salestype.Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=" & ID, False)
        frm.Salestype.Text = SalesInfo & "_" & frm.Salestype.Tag
        ' The sales return window has its GATYPE fixed to "SALESRETURN" and goes into SalesList
        ' alongside plain sales windows.
        frm.GATYPE.Text = "SALESRETURN"
        frm.TABLE = SalesInfo
        frm.Text = StrName
        frm.Tag = s_NO
        SalesList.Add(frm)
        s_NO = s_NO + 1
        frm.AccessibleName = access
        If access = "" Then
            frm.AccessibleDescription = frm.Text
        Else
            frm.AccessibleDescription = VNO
        End If
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Sub LOGOUTDETAILS()
        ' Any exception is swallowed here, so a failure partway leaves the later menus and pages
        ' in their previous state.
        Try

            DocumentManager1.View.Documents.Clear()
            ribbonControl.Minimized = True
            MainPanel.Controls.Clear()
            Menu_Login.Visibility = BarItemVisibility.Always

            Menu_NewCompany.Visibility = BarItemVisibility.Always
            HP_HOME.Visibility = BarItemVisibility.Never
            Menu_Logout.Visibility = BarItemVisibility.Never
            Menu_Connection.Visibility = BarItemVisibility.Always
            Menu_Company.Visibility = BarItemVisibility.Never
            Menu_PrintSettings.Visibility = BarItemVisibility.Never
            Menu_SMS_Settings.Visibility = BarItemVisibility.Never
            Menu_Settings.Visibility = BarItemVisibility.Never
            Menu_Voucherprefix.Visibility = BarItemVisibility.Never

            ' The ribbon pages are hidden outright, so nothing granted at login stays reachable
            ' after logout.
            RBN_ACCOUNT.Visible = False
            RBN_PRODUCT.Visible = False
            RBN_PAYROLL.Visible = False
            RBN_SALES.Visible = False
            RBN_PURCHASE.Visible = False
            RBN_PAWNBROKER.Visible = False
            RBN_BACKUP.Visible = False
            RBN_CHITS.Visible = False
            RBN_SKIN.Visible = False

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The length of REPORTID picks the ribbon level: 2 characters name a page, 4 a group, and 5 or
    ''' more an item. For example, a row with REPORTID "0102" hides the group whose name is in
    ''' HEADERTEXT.
    ''' </summary>
    Sub HideRights()
        Dim dt As DataTable = General_Class.Get_Datatable("SELECT REPORTID,REPORTNAME,HEADERTEXT,CLICK FROM MENU_SETTINGS mp WHERE  VISIBLITY='True' and LEN(REPORTID)=2 ")
        For J As Integer = 0 To dt.Rows.Count - 1
            ' Index 2 is HEADERTEXT in the select list, which holds the ribbon control's name.
            Dim gm As String = dt.Rows(J)(2)
            ' A name that matches no page throws, and only that row is skipped, so the rest still
            ' hide.
            Try
                ribbonControl.Pages.GetPageByName(gm).Visible = False
            Catch ex As Exception

            End Try
        Next
        dt = General_Class.Get_Datatable("SELECT REPORTID,REPORTNAME,HEADERTEXT,CLICK FROM MENU_SETTINGS mp WHERE  VISIBLITY='True'  and LEN(REPORTID)=4 ")
        For J As Integer = 0 To dt.Rows.Count - 1
            Dim gm As String = dt.Rows(J)(2)
            Try
                ribbonControl.GetGroupByName(gm).Visible = False
            Catch ex As Exception

            End Try
        Next
        dt = General_Class.Get_Datatable("SELECT REPORTID,REPORTNAME,HEADERTEXT,CLICK FROM MENU_SETTINGS mp WHERE  VISIBLITY='True' and LEN(REPORTID)>=5 ")
        For J As Integer = 0 To dt.Rows.Count - 1
            Dim gm As String = dt.Rows(J)(2)
            Try
                ribbonControl.Items(gm).Visibility = BarItemVisibility.Never
            Catch ex As Exception

            End Try
        Next
        ' The gold and silver rate captions are refreshed from General_Settings each time rights
        ' load.
        Goldrate.Caption = General_Class.SingleDecimal("Select Value1 from General_Settings Where Description ='GOLD'")
        Silverrate.Caption = General_Class.SingleDecimal("Select Value1 from General_Settings Where Description ='SILVER'")
    End Sub
    ''' <summary>
    ''' A failure in any step is shown in a message box, and the steps after it do not run.
    ''' </summary>
    Sub LOGINDETAILS()
        Try

            ribbonControl.Minimized = True
            MainPanel.Controls.Clear()
            Menu_Login.Visibility = BarItemVisibility.Never

            Menu_Connection.Visibility = BarItemVisibility.Never
            Menu_NewCompany.Visibility = BarItemVisibility.Never
            Menu_Company.Visibility = BarItemVisibility.Always
            Menu_PrintSettings.Visibility = BarItemVisibility.Always
            Menu_SMS_Settings.Visibility = BarItemVisibility.Always
            Menu_Settings.Visibility = BarItemVisibility.Always
            Menu_Logout.Visibility = BarItemVisibility.Always
            Menu_Voucherprefix.Visibility = BarItemVisibility.Always
            ' Settings load before rights, and the home form is added only after the ribbon has
            ' been narrowed to the user's rights.
            LOADSETTINGS()
            LoadRights()
            LoadAdmin()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Sub LoadRights()

        ' Everything is hidden first, so anything the queries below do not return stays hidden.
        HideRights()

        ' Single quotes are doubled so the user ID fits inside a quoted SQL literal; for example,
        ' a'b becomes a''b.
        Dim userId As String = Replace(Convert.ToString(Username.Tag), "'", "''")

        ' Rights are matched on the company (Val of the tag, so a non-numeric tag gives 0) and on
        ' the user type found through Master_User and Master_UserRights. Only rows with REPORTNAME
        ' 'HEAD' and click=1 show pages.
        Dim dt As DataTable = General_Class.Get_Datatable("SELECT REPORTID,REPORTNAME,HEADERTEXT,CLICK FROM MENU_SETTINGS" &
                                            " mp WHERE  VISIBLITY='True'  AND REPORTID IN(SELECT REPORT_ID FROM User_Rights WHERE   " &
                                            "Company='" & Val(CompanyName.Tag) & "' And USERTYPE=(Select Id From Master_UserRights Where Name=(select UserType   from Master_User Where ID='" & userId & "') )) " &
                                            "and REPORTNAME ='HEAD'and click=1 ORDER BY REPORTID")
        ' Like the group and item loops, a row that matches no page is skipped, so the
        ' remaining rights still load.
        For J As Integer = 0 To dt.Rows.Count - 1
            Try
                Dim gm As String = dt.Rows(J)(2)
                ribbonControl.Pages.GetPageByName(gm).Visible = True
            Catch ex As Exception

            End Try
        Next
        ' Groups are chosen by the RPG_ prefix on HEADERTEXT, not by REPORTID length as in
        ' HideRights.
        dt = General_Class.Get_Datatable("SELECT REPORTID,REPORTNAME,HEADERTEXT,CLICK FROM MENU_SETTINGS mp WHERE  VISIBLITY='True'  AND REPORTID IN(SELECT REPORT_ID FROM User_Rights WHERE Company='" & Val(CompanyName.Tag) & "' And USERTYPE=(Select Id From Master_UserRights Where Name=(select UserType   from Master_User Where ID='" & userId & "'))) and   HEADERTEXT  LIKE 'RPG_%' And click=1 ORDER BY REPORTID")

        For J As Integer = 0 To dt.Rows.Count - 1
            Try
                Dim gm As String = dt.Rows(J)(2)
                ribbonControl.GetGroupByName(gm).Visible = True
            Catch ex As Exception

            End Try
        Next
        ' With SELECT *, index 2 is the third column of MENU_SETTINGS, so this loop expects that
        ' column to hold the item name.
        dt = General_Class.Get_Datatable("SELECT *  FROM MENU_SETTINGS mp WHERE  VISIBLITY='True'  AND REPORTID IN(SELECT REPORT_ID FROM User_Rights WHERE Company='" & Val(CompanyName.Tag) & "' And USERTYPE=(Select Id From Master_UserRights Where  Name=(select UserType   from Master_User Where ID='" & userId & "'))) and click=1 and LEN (reportid)>=5 ")
        For J As Integer = 0 To dt.Rows.Count - 1
            Try
                Dim gm As String = dt.Rows(J)(2)
                ribbonControl.Items(gm).Visibility = BarItemVisibility.Always
            Catch ex As Exception

            End Try
        Next

    End Sub
    ''' <summary>
    ''' The home form is embedded in MainPanel; LOGINDETAILS clears the panel first, so only one
    ''' copy is shown per login.
    ''' </summary>
    Sub LoadAdmin()
        Dim frm As New frmHome
        ' TopLevel must be False before the form is added to a control collection, since WinForms
        ' rejects adding a top-level form.
        frm.TopLevel = False
        MainPanel.Controls.Add(frm)
        frm.Show()
    End Sub
End Class
