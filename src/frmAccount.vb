''' <summary>
''' Dialog for entering an account's name, short name and parent group. On load, Loaddata fills the
''' parent-group list from Master_Group rows whose Value matches the form's Tag, then picks the
''' group named in the list's AccessibleName, else a sundry group, else the first item. OK closes
''' with DialogResult.OK and Cancel closes with Abort.
''' </summary>
Public Class frmAccount
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel reports Abort rather than DialogResult.Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub
    Sub Loaddata()
        Try
            ' A missing or non-numeric Tag gives 0, which leaves the list unchanged.
            If Val(Tag) <> 0 Then
                Parenttxt.Items.Clear()
                Dim dt As DataTable = General_Class.Get_Datatable("Select Name from Master_Group Where Value='" & Val(Tag) & "'")
                For c As Integer = 0 To dt.Rows.Count - 1
                    Parenttxt.Items.Add(dt.Rows(c).Item(0))
                    ' The match ignores case, and if several names contain it, the last one wins.
                    If dt.Rows(c).Item(0).ToString.ToLower.Contains("sundry") Then
                        Parenttxt.Text = dt.Rows(c).Item(0)
                    End If
                Next
            End If
            If Parenttxt.AccessibleName <> "" Then
                ' If that name is not in the list, IndexOf gives -1, which clears the selection.
                Parenttxt.SelectedIndex = Parenttxt.Items.IndexOf(Parenttxt.AccessibleName)
            ElseIf Parenttxt.SelectedIndex < 0 AndAlso Parenttxt.Items.Count > 0 Then
                ' Keep a group already chosen above; otherwise take the first.
                Parenttxt.SelectedIndex = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Loaddata()
    End Sub

    Private Sub accountDebit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Nametxt.KeyDown, Shortnametxt.KeyDown, Parenttxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' Pressing Enter in these three fields moves focus on as Tab would.
                SendKeys.Send("{TAB}")
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
