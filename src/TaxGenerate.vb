' Hosts the GST report screens inside the panel CPanel and holds a GST-benefit filter that the
' sales and return reports share. LoadData reads the GST_BENEFIT_PRO setting and turns it into two
' SQL fragments, Invoicevalue and GST_Condition. The toggle button lets an ADMIN or MANAGER user
' change that setting after a password check. Each report button hides every form in the panel,
' then shows the one whose Name matches or adds a new one. The GST_Return and Sales_GSTR1 screens
' get the current fragments on each click.
Imports SelnoNix.General_Class
Public Class TaxGenerate
    ''' <summary>
    ''' Holds a subquery that sums GSTR1B net amounts for the voucher of alias SB, or empty when the
    ''' filter is off. Only LoadData sets it.
    ''' </summary>
    Dim Invoicevalue As String = ""
    ''' <summary>
    ''' Holds an extra WHERE clause, " and BF='GST'", or empty. It is passed to report forms along
    ''' with Invoicevalue.
    ''' </summary>
    Dim GST_Condition As String = ""
    Private Sub BTN_GstBenfit_Click(sender As Object, e As EventArgs) Handles BTN_GstBenfit.Click
        LoadData(1)
    End Sub
    ''' <summary>
    ''' With id 1 the user is asked to toggle the filter; with the default 0 the setting is only
    ''' reread. If master_benefit has no row named GST, nothing runs and both fragments keep their
    ''' earlier values.
    ''' </summary>
    Sub LoadData(Optional ByVal id As Integer = 0)
        Try
            If SingleInteger("Select count(*) from master_benefit where name='GST'", False) <> 0 Then
                ' Creates the settings row with empty values if it is missing, so the update and
                ' read below always find it and the filter starts off.
                If SingleInteger("SELECT COUNT(*) FROM General_Settings where Description='GST_BENEFIT_PRO'", False) = 0 Then
                    Cmd_Execute("insert into General_Settings Values('GST_BENEFIT_PRO','','','','')")
                End If
                If id = 1 Then
                    Using Frm As New PASSWORDFORM
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The password is checked against ADMIN and MANAGER users. A wrong
                        ' password or a cancelled dialog leaves the setting as it was, with no
                        ' message.
                        If 0 <> Single_Integer_Params("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password=@Password", Text_Param("@Password", Frm.TextBox1.Text)) Then
                            If MsgBox("Do You Need List of GST Benefited Only?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                                Cmd_Execute("Update General_Settings  set Value1='GST' Where Description='GST_BENEFIT_PRO'")
                            Else
                                Cmd_Execute("Update General_Settings  set Value1='' Where Description='GST_BENEFIT_PRO'")
                            End If
                        End If
                    End If
                    End Using
                End If
                ' The button caption mirrors the stored Value1, and the test below reads the
                ' caption back. It shows "GST" when the filter is on and is blank otherwise.
                BTN_GstBenfit.Text = SingleString("SELECT Value1 FROM General_Settings where Description='GST_BENEFIT_PRO'")
                If BTN_GstBenfit.Text = "GST" Then
                    ' Uses the alias SB, which the consuming query must define. Decimal(15,0)
                    ' rounds the summed amount to a whole number.
                    Invoicevalue = "  (Select Convert(Decimal(15,0),Sum(Netamount)) from GSTR1B Where VNo=SB.VNo And BF='GST' ) "
                    GST_Condition = " and BF='GST'"
                Else
                    Invoicevalue = ""
                    GST_Condition = ""
                End If
            End If
        Catch ex As Exception
            ' On a failure the message is shown and both fragments keep their previous values.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TaxGenerate_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub
    Private Sub Product_BTN_Click(sender As System.Object, e As System.EventArgs) Handles Product_BTN.Click
        Try
            ' Lookup is by Name, so this Purchase_GSTR2 is found under "Purchase_GSTR1". A new
            ' instance is built on each click but is added only if no match exists.
            Dim NewW As New Purchase_GSTR2
            NewW.Name = "Purchase_GSTR1"
            NewW.TopLevel = False
            Dim i As Integer = 0, selectedIndex As Integer
            Dim newform As Object
            ' Every child is hidden and only the match is shown again, so at most one report
            ' screen is visible at a time.
            While i <= (CPanel.Controls.Count - 1)
                CPanel.Controls(i).Hide()
                If CPanel.Controls(i).Name = "Purchase_GSTR1" Then
                    newform = CPanel.Controls(i)
                    ' setting form to visible
                    CPanel.Controls(i).Show()
                    ' set flag to indicate that the form was found
                    selectedIndex = 1
                End If
                i += 1
            End While
            ' if the form is not found, it is added and shown
            If selectedIndex = 0 Then
                CPanel.Controls.Add(NewW)
                NewW.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Area_BTN_Click(sender As Object, e As System.EventArgs) Handles Area_BTN.Click
        Try
            ' Works the same way as the Product button, for the GSTR-3 sales screen.
            Dim NewW As New Taxsales_GSTR3
            NewW.Name = "Taxsales_GSTR3"
            NewW.TopLevel = False
            Dim i As Integer = 0, selectedIndex As Integer
            Dim newform As Object
            While i <= (CPanel.Controls.Count - 1)
                CPanel.Controls(i).Hide()
                If CPanel.Controls(i).Name = "Taxsales_GSTR3" Then
                    newform = CPanel.Controls(i)
                    ' setting form to visible
                    CPanel.Controls(i).Show()
                    ' set flag to indicate that the form was found
                    selectedIndex = 1
                End If
                i += 1
            End While
            ' if the form is not found, it is added and shown
            If selectedIndex = 0 Then
                CPanel.Controls.Add(NewW)
                NewW.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTNReturn_Click(sender As System.Object, e As System.EventArgs) Handles BTNReturn.Click
        Try
            Dim NewW As New GST_Return
            NewW.Name = "GST_Return"
            ' These values are copied into a new instance, and also into a GST_Return already in
            ' the panel.
            NewW.Invoicevalue = Invoicevalue
            NewW.GST_Condition = GST_Condition
            NewW.TopLevel = False
            Dim i As Integer = 0, selectedIndex As Integer
            Dim newform As Object
            While i <= (CPanel.Controls.Count - 1)
                CPanel.Controls(i).Hide()
                If CPanel.Controls(i).Name = "GST_Return" Then
                    newform = CPanel.Controls(i)
                    ' Refreshing the fields here lets a filter change made after the screen first
                    ' opened reach the reused instance. The cast assumes any control named
                    ' "GST_Return" is a GST_Return.
                    DirectCast(CPanel.Controls(i), GST_Return).Invoicevalue = Invoicevalue
                    DirectCast(CPanel.Controls(i), GST_Return).GST_Condition = GST_Condition
                    ' setting form to visible
                    CPanel.Controls(i).Show()
                    ' set flag to indicate that the form was found
                    selectedIndex = 1
                End If
                i += 1
            End While
            ' if the form is not found, it is added and shown
            If selectedIndex = 0 Then
                CPanel.Controls.Add(NewW)
                NewW.Show()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Customers_BTN_Click(sender As Object, e As EventArgs) Handles Customers_BTN.Click
        ' "Sales Tax (GSTR1B)" shows the GSTR-1 sales screen in the panel, as the other buttons do.
        Dim NewW As New Sales_GSTR1
        NewW.Name = "Sales_GSTR1"
        NewW.Invoicevalue = Invoicevalue
        NewW.GST_Condition = GST_Condition
        NewW.TopLevel = False
        Dim Found As Boolean = False
        ' Same hide-then-show logic as the index loops above, written with For Each.
        For Each C As Control In CPanel.Controls
            C.Hide()
            If C.Name = "Sales_GSTR1" Then
                DirectCast(C, Sales_GSTR1).Invoicevalue = Invoicevalue
                DirectCast(C, Sales_GSTR1).GST_Condition = GST_Condition
                C.Show()
                Found = True
            End If
        Next
        If Not Found Then
            CPanel.Controls.Add(NewW)
            NewW.Show()
        End If
    End Sub

    Private Sub TaxGenerate_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' RoundShape is called again with CPanel and 48 each time the form is resized.
        RoundShape(CPanel, 48)
    End Sub
End Class
