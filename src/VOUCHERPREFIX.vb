''' <summary>
''' Maintains one voucher prefix row per subform in Settings_VoucherPrefix. On load, the form list
''' is filled from account party types plus four fixed entries. Choosing a form rebuilds the subform
''' list, and choosing a subform loads that subform's stored prefix, suffix, date suffix and
''' user-prefix flag. Store inserts or updates the row, while Delete removes it and closes with OK.
''' </summary>
Public Class VOUCHERPREFIX
    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = 2

    Private Sub DELETE_Button_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Dim EXIT_STATUS As Boolean = False
        If MsgBox("Confirm To Delete It?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' Doubling single quotes keeps names that contain apostrophes inside the SQL literal. The
        ' dialog returns OK after this call whatever Cmd_Execute reports.
        EXIT_STATUS = Cmd_Execute("Delete From Settings_VoucherPrefix Where FormName='" & Replace(FormName.Text, "'", "''") & "' And SubForm='" & Replace(SUBFORM.Text, "'", "''") & "'")
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub VOUCHERPREFIX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt_temp As New DataTable
        ' Converting to BigInt makes the 101 to 600 range a numeric comparison, and both ends are
        ' included.
        dt_temp = Get_Datatable("select PartyType from Master_Account Where Convert(BigInt,AccountType) Between 101 And 600")
        FormName.Items.Clear()
        For i As Integer = 0 To dt_temp.Rows.Count - 1
            FormName.Items.Add(dt_temp.Rows(i)(0))
        Next
        FormName.Items.Add("PURE RECEIPT")
        FormName.Items.Add("PURE ISSUED")
        FormName.Items.Add("MELT RECEIPT")
        FormName.Items.Add("MELT ISSUED")
    End Sub

    Private Sub FormName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FormName.SelectedIndexChanged
        Dim dt_temp As New DataTable
        ' Each subform entry is Root, an underscore, then the account ID, so root X with ID 7
        ' gives "X_7".
        dt_temp = Get_Datatable("select Root+'_'+Convert(Varchar(20),ID) from Master_Account where Root='" & Replace(FormName.Text, "'", "''") & "'")
        SUBFORM.Items.Clear()
        SUFFIX.Clear()
        DATESUFFIX.Clear()
        For i As Integer = 0 To dt_temp.Rows.Count - 1
            SUBFORM.Items.Add(dt_temp.Rows(i)(0))
        Next
        ' With no matching accounts, the form name itself becomes the only subform, so every form
        ' offers at least one choice.
        If SUBFORM.Items.Count = 0 Then SUBFORM.Items.Add(FormName.Text)
    End Sub

    Private Sub SUBFORM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SUBFORM.SelectedIndexChanged
        Dim dt_temp As New DataTable
        dt_temp = Get_Datatable("select Defaultprefix,Suffix,DateSuffix,IsNull(UserPrefix,'') from Settings_VoucherPrefix where subform='" & Replace(SUBFORM.Text, "'", "''") & "'")
        ' Fields are cleared first so a subform with no stored row shows blanks and an unchecked
        ' box.
        DEFAULTPREFIX.Text = ""
        SUFFIX.Clear()
        DATESUFFIX.Clear()
        Userprefix.CheckState = CheckState.Unchecked
        For i As Integer = 0 To dt_temp.Rows.Count - 1
            DEFAULTPREFIX.Text = dt_temp.Rows(i)(0)
            SUFFIX.Text = dt_temp.Rows(i)(1)
            DATESUFFIX.Text = dt_temp.Rows(i)(2)
            ' Val turns the stored text back into a CheckState number, so "1" checks the box and
            ' "" leaves it unchecked. If several rows match, the last row wins.
            Userprefix.CheckState = Val(dt_temp.Rows(i)(3))

        Next
    End Sub

    Private Sub BTN_STORE_Click(sender As Object, e As EventArgs) Handles BTN_STORE.Click
        Dim EXIT_STATUS As Boolean = False
        ' A count of zero for this subform means insert, otherwise update. CheckState is written
        ' as its integer value.
        If SingleInteger("Select Count(*) from Settings_VoucherPrefix where subform='" & Replace(SUBFORM.Text, "'", "''") & "'", False) = 0 Then
            EXIT_STATUS = Cmd_Execute("Insert Into Settings_VoucherPrefix(FormName,SubForm,Defaultprefix,Suffix,Datesuffix,UserPrefix)Values('" & Replace(FormName.Text, "'", "''") & "','" & Replace(SUBFORM.Text, "'", "''") & "','" & Replace(DEFAULTPREFIX.Text, "'", "''") & "','" & Replace(SUFFIX.Text, "'", "''") & "','" & Replace(DATESUFFIX.Text, "'", "''") & "','" & Userprefix.CheckState & "')")


        Else
            EXIT_STATUS = Cmd_Execute("Update Settings_VoucherPrefix Set Defaultprefix='" & Replace(DEFAULTPREFIX.Text, "'", "''") & "',Suffix='" & Replace(SUFFIX.Text, "'", "''") & "',Datesuffix='" & Replace(DATESUFFIX.Text, "'", "''") & "',UserPrefix='" & Userprefix.CheckState & "' Where FormName='" & Replace(FormName.Text, "'", "''") & "' And SubForm='" & Replace(SUBFORM.Text, "'", "''") & "'")

        End If
        ' The confirmation appears only when Cmd_Execute returns True.
        If EXIT_STATUS = True Then MsgBox("Stored successfully")
    End Sub
End Class
