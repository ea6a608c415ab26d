Imports DevExpress.XtraEditors.Controls

Partial Public Class frmPawnPaymentform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recomputes the loan figures from the item grid and the rate fields. Example: item weights 6
    ''' and 4 with less weight 0.5 give a net of 9.5. At rate 500 the amount is 4750. With 2%
    ''' advance interest (95) and 1% charges (47.5), the payout is 4607.5. Passing "LAmount" also
    ''' rewrites the rate as amount ÷ net weight.
    ''' </summary>
    Sub Calculation(Optional ByVal Str As String = "")

        ' stoptrate stops re-entry. Writing LAmount, LRate and the other labels below raises their
        ' TextChanged handlers, which call back here and return at once while the flag is True.
        If Me.stoptrate = False Then

            Me.stoptrate = True

            ' An error while summing leaves LWeight at its previous value, and the remaining steps
            ' still run on it.
            Try


                Dim lweit As Decimal = 0

                For i As Integer = 0 To Me.GV.Rows.Count - 1

                    lweit += Val(Me.GV.Rows(i).Cells(Me.Weight.Name).Value)


                Next i

                LWeight.Text = lweit

            Catch ex As Exception

            End Try

            LNetweight.Text = Val(LWeight.Text) - Val(LessWeight.Text)


            LAmount.Text = Val(LNetweight.Text) * Val(LRate.Text)
            ' MaxValue uses the gross weight, before LessWeight is taken off.
            LMaxValue.Text = Val(LWeight.Text) * Val(LRate.Text)
            AInterest.Text = Val(AInterestRate.Text) * 0.01 * Val(LAmount.Text)
            ChitCharges.Text = Val(AChitChargesrate.Text) * 0.01 * Val(LAmount.Text)
            TotalAmount.Text = Val(LAmount.Text) - Val(AInterest.Text) - Val(ChitCharges.Text)

            Try
                Dim lr As Decimal = 0
                If Str = "LAmount" Then
                    Dim llen As Decimal = 1
                    ' With a net weight of 0 the amount above is already 0, so dividing by 1 sets
                    ' the rate to 0 instead of failing.
                    If Val(LNetweight.Text) <> 0 Then llen = Val(LNetweight.Text)


                    lr = Val(LAmount.Text) / Val(llen)
                    lr = Math.Round(lr, 2)

                    LRate.Text = lr


                End If

            Catch ex2 As Exception

            End Try


            ' This must run on every pass through the guarded block, or later edits would no
            ' longer recalculate.
            stoptrate = False

        End If



    End Sub
    ''' <summary>
    ''' Less weight and rate edits share this handler, so each one recalculates with the rate
    ''' rewrite.
    ''' </summary>
    Private Sub LAmount_TextChanged(sender As Object, e As EventArgs) Handles LAmount.TextChanged, LessWeight.TextChanged, LRate.TextChanged
        Calculation("LAmount")

    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        Dim frm As New PASSWORDFORM
        Try
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The query returns a password only when the entered text matches an ADMIN user,
                ' so the comparison below passes only for an admin password.
                Dim PW As String = General_Class.SingleString("Select Password  from Master_User Where UserType ='ADMIN' and Password ='" & frm.TextBox1.Text.Replace("'", "''") & "'").ToLower
                If frm.TextBox1.Text.ToLower = PW Then
                    Dim VNO As String = ""
                    ' Deletion goes ahead only when exactly one Cash_Body row refers to this loan.
                    ' Zero or several rows show the message instead. The voucher rows are removed
                    ' before the loan items and the loan.
                    If General_Class.SingleInteger("Select Count(*) from Cash_Body  Where PBID='" & ID & "'", False) = 1 Then
                        VNO = General_Class.SingleString("Select VNo from Cash_Header Where PBID='" & ID & "'")
                        General_Class.Cmd_Execute("Delete from Cash_Body Where VNo='" & VNO & "'")
                        General_Class.Cmd_Execute("Delete from Cash_Header Where VNo='" & VNO & "'")
                        General_Class.Cmd_Execute("Delete from PawnBroker_Body Where PBID='" & ID & "'")
                        General_Class.Cmd_Execute("Delete from PawnBroker Where ID='" & ID & "'")
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    Else
                        General_Class.Cus_Msg_Box("Can't Delete!", "Multiple Transaction is There ,Can't Delete?", False, "", "OK")

                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception

        Finally
            frm.Dispose()
        End Try

    End Sub

    Private Sub LAccount_Click(sender As Object, e As EventArgs) Handles LAccount.Click

    End Sub

    Private Sub BTN_Changeaccount_Click(sender As Object, e As EventArgs) Handles BTN_Changeaccount.Click
        Dim frm As New PASSWORDFORM
        Try
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Both ADMIN and MANAGER passwords are accepted here, unlike the delete button.
                If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & frm.TextBox1.Text.Replace("'", "''") & "'", False) Then
                    Dim frm1 As New frmSEARCHDIALOG
                    frm1.Tag = "ACCOUNT"

                    frm1.AccessibleDescription = " and AccountType in (3)"
                    If frm1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                        Dim sctyp As Decimal = Val(frm1.SEARCHTXT.Tag)
                        Me.LAccount.Text = frm1.SEARCHTXT.Text
                        Me.LAccount.Tag = sctyp

                        Me.LAddress.Text = General_Class.SingleString("Select Name from Master_Account where ID='" & sctyp & "'")
                        Me.LPhone.Text = General_Class.SingleString("Select Phone1 from Master_Account where ID='" & sctyp & "'")
                        ' Cash_Body is updated first because the Cash_Header update below reads
                        ' the new account back from it as the contra.
                        General_Class.Cmd_Execute("Update Cash_body set Account='" & sctyp & "' Where PBID =" & ID & " ")
                        General_Class.Cmd_Execute("Update Cash_Header Set Contra=(Select Max(Account) from Cash_body Where  PBID =" & ID & "   ) Where VNo=(Select Max(VNo) from Cash_body Where  PBID =" & ID & "    )")
                        General_Class.Cmd_Execute("Update  Pawnbroker Set Account='" & sctyp & "' Where ID= " & ID & "")
                        ' An OK result closes the form and tells the caller the loan record
                        ' changed.
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    End If
                End If
            End If
        Finally
            If Not frm Is Nothing Then
                frm.Dispose()
            End If
        End Try

    End Sub

    Private Sub LabelControl3_Click(sender As Object, e As EventArgs) Handles LabelControl3.Click, PictureBox1.Click
        Dim f1 As New OpenFileDialog()
        f1.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png"
        If f1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox1.ImageLocation = f1.FileName
            ' Tag keeps the chosen path. BTNSave_Click writes the image from it only after both
            ' voucher rows are saved.
            PictureBox1.Tag = f1.FileName

        End If
    End Sub

    Private Sub LInterest_EditValueChanged(sender As Object, e As EventArgs) Handles LInterest.EditValueChanged
        Calculation()
    End Sub

    Private Sub LAmount_EditValueChanged(sender As Object, e As EventArgs) Handles LAmount.EditValueChanged
        If Me.stoptrate = False Then


            ' Typing an amount derives the rate from it, and Calculation then rebuilds the amount
            ' as net weight × that rate. With a net weight of 0 the rate is left unchanged.
            If Val(LNetweight.Text) <> 0 Then LRate.Text = Val(LAmount.Text) / Val(LNetweight.Text)
            Calculation()
        End If

    End Sub
End Class
