' Recomputes one grid row's pure weight and amount, then retotals every row into received and paid
' sums. It then derives cash and gold balances from opening values held in the Tag of TCash and
' TGold. A click handler prompts for a wholesale type and stores it in General_Settings.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI

Partial Public Class frmWholesale
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Cal(ByVal i As Integer)
        Try
            ' Touch acts as a percentage: touch 91.6 on weight 10 gives 9.16 pure.
            Dim PureWt As Decimal = (Val(DGV.Rows(i).Cells(Touch.Name).Value) * Val(DGV.Rows(i).Cells(Weight.Name).Value) * 0.01)
            DGV.Rows(i).Cells(Pure.Name).Value = Math.Round(PureWt, 4)
            ' Amount uses pure rounded to 3 places while the Pure cell keeps 4, so Amount may
            ' differ slightly from Pure times Rate.
            Dim Amt As Decimal = (Math.Round(PureWt, 3) * Val(DGV.Rows(i).Cells(Rate.Name).Value))
            DGV.Rows(i).Cells(Amount.Name).Value = Math.Round(Amt, 0)
            TRecWt.Text = 0
            TRecPure.Text = 0
            TRecValue.Text = 0
            TPaidWt.Text = 0
            TPaidValue.Text = 0
            TPaidPure.Text = 0
            ' Stops at Count - 2, skipping the grid's last row. Rows whose mode is "Pure Pay"
            ' count as paid and all others as received.
            For j As Integer = 0 To DGV.Rows.Count - 2
                If DGV.Rows(j).Cells(C_Mode.Name).Value = "Pure Pay" Then
                    TPaidWt.Text = Val(TPaidWt.Text) + Val(DGV.Rows(j).Cells(Weight.Name).Value)
                    TPaidValue.Text = Val(TPaidValue.Text) + Val(DGV.Rows(j).Cells(Amount.Name).Value)
                    TPaidPure.Text = Val(TPaidPure.Text) + Val(DGV.Rows(j).Cells(Pure.Name).Value)
                Else
                    TRecWt.Text = Val(TRecWt.Text) + Val(DGV.Rows(j).Cells(Weight.Name).Value)
                    TRecValue.Text = Val(TRecValue.Text) + Val(DGV.Rows(j).Cells(Amount.Name).Value)
                    TRecPure.Text = Val(TRecPure.Text) + Val(DGV.Rows(j).Cells(Pure.Name).Value)
                End If
            Next

            Dim Bal As Decimal = (Val(TCash.Tag) + Val(TPaidValue.Text)) - Val(TRecValue.Text)
            ' For example, tag 1000, paid 0 and received 1500 give -500, shown as "500.Cr".
            If Bal < 0 Then TCashBal.Text = Math.Abs(Bal) & ".Cr" Else TCashBal.Text = Bal & ".Dr"
            Bal = (Val(TGold.Tag) + Val(TPaidPure.Text)) - Val(TRecPure.Text)
            If Bal < 0 Then TGoldBal.Text = Math.Abs(Bal) & ".Cr" Else TGoldBal.Text = Bal & ".Dr"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


    Private Sub WS_TYPE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WS_TYPE.Click
        Dim saved As Boolean = False
        Dim WTYPE As String = General_Class.Cus_Msg_Box("Enter Type?", "G-Gold,S-Silver,B-Both...", True, WS_TYPE.Text, "OK")
        ' Any reply not starting with g or s, including an empty one, becomes BOTH.
        If WTYPE.ToLower.StartsWith("g") Then
            WTYPE = "GOLD"
        ElseIf WTYPE.ToLower.StartsWith("s") Then
            WTYPE = "SILVER"
        Else
            WTYPE = "BOTH"
        End If
        ' Inserts only when no WS_TYPE row exists, otherwise updates it in place.
        If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='WS_TYPE'", False) = 0 Then
            saved = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('" & WTYPE & "','','','','WS_TYPE')")
        Else
            saved = General_Class.Cmd_Execute("UPDATE General_Settings SET Value1='" & WTYPE & "',Value2='',Value3='',Value4='' WHERE DESCRIPTION='WS_TYPE'")
        End If
        ' The button text changes only when the command reports success.
        If saved = True Then WS_TYPE.Text = WTYPE
    End Sub


End Class
