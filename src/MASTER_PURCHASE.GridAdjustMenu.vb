' Opens a Rep_Gridadjust dialog for SalesType_Text and fills it before showing it modally.
Partial Public Class MASTER_PURCHASE
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridAdjustToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim REPGRD As New Rep_Gridadjust
        REPGRD.GridName.Text = SalesType_Text
        REPGRD.Rep_Type = "Rep_Grid"
        REPGRD.Tag = "grid"
        ' The handlers are called directly so the dialog is filled before ShowDialog.
        REPGRD.Rep_Gridadjust_Load(sender, e)
        REPGRD.BTN_SHOW_Click(sender, e)
        If REPGRD.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
        ' A modal form is not disposed automatically when it closes.
        REPGRD.Dispose()
    End Sub
End Class
