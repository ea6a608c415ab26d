' Handles this form's control events: it copies the voucher number text into T_VNo, moves the
' print preview to the page picked in TSPage, and shows or hides the left and right panels.
Imports System.Drawing.Printing
Partial Public Class GUI_Voucher
   Inherits DevExpress.XtraEditors.XtraForm

   Private Sub TVNo_TextChanged(sender As Object, e As EventArgs) Handles TVNo.TextChanged
      ' Runs on every edit, so T_VNo always holds the box's current text.
      T_VNo = TVNo.Text
   End Sub

   Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TSPage.SelectedIndexChanged
      Try
         ' TSPage shows 1-based page numbers and StartPage is 0-based, so choosing "3" sets
         ' StartPage to 2; any exception is ignored and the start page stays as it was.
         P_PPControl.StartPage = CInt(Val(TSPage.Text) - 1)
      Catch ex As Exception

      End Try

   End Sub
   Private Sub BTN_Hiderightpanel_Click(sender As Object, e As EventArgs) Handles BTN_Hiderightpanel.Click
      ' Each click flips the panel's visibility.
      If PNL_Right.Visible Then
         PNL_Right.Visible = False
      Else
         PNL_Right.Visible = True
      End If
   End Sub

   Private Sub BTN_Hideleftpanel_Click(sender As Object, e As EventArgs) Handles BTN_Hideleftpanel.Click
      If PNL_Left.Visible Then
         PNL_Left.Visible = False
      Else
         PNL_Left.Visible = True
      End If
   End Sub

#Region "Export"
   Private Sub ExpoToolStripMenuItem_Click(sender As Object, e As EventArgs)

   End Sub

   Private Sub ImportlinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CMIImportlines.Click

   End Sub

#End Region
End Class
