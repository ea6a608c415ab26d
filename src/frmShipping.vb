''' <summary>
''' Collects buyer, shipping and transport details for one Master_Account row and checks them before
''' the caller accepts the dialog. On load, LoadBank presets the transport combos, reads the
''' account's stored distance and fills the delivery-by list. OK validates fields only for the two
''' e-invoice choices, adds transport checks in the e-way case, then writes the distance back to
''' Master_Account and closes with OK. The group's custom button edits the account and reloads its
''' details into both the buyer and the ship-to fields. AccountId has to be set before the form
''' loads, because LoadBank already queries by it.
''' </summary>
Public Class frmShipping
Public id As Integer = 0
''' <summary>
''' Row id used in every query on this form, both for reading and for the distance update.
''' </summary>
Public AccountId As Integer = 0
''' <summary>
''' When "E-Way", the transport checks run even for plain "E-INVOICE", but only inside the e-invoice
''' branch of OK.
''' </summary>
Public status As String = ""
    Public Sub LoadBank()
        Try
            ' Falls back to the first item only when empty, so a value preset by the caller is
            ' kept.
            If TransMode.Text = "" Then
                TransMode.SelectedIndex = 0
            End If
            If VehType.Text = "" Then
                VehType.SelectedIndex = 0
            End If
            Distance.Text = SingleInteger("Select Distance from Master_Account where id='" & AccountId & "'", False)
            Dim dataTable As New DataTable()
            ' Names of non-group accounts with type 6, offered as delivery-by choices.
            dataTable = Get_Datatable("select Name from master_account where accounttype=6 and isgroup=0")
            ' Cleared first so a second call does not add each name twice.
            TDeliveryBy.Properties.Items.Clear()
            For i As Integer = 0 To dataTable.Rows.Count - 1
                TDeliveryBy.Properties.Items.Add(dataTable.Rows(i)(0))
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TIrncode.KeyDown, TAckNo.KeyDown, TEWayBill.KeyDown, TOtherreferrence.KeyDown, TVerifiedby.KeyDown, TDeliveryDetails.KeyDown, TVehicle.KeyDown, SCity.KeyDown, SName.KeyDown, SAddress2.KeyDown, SAddress1.KeyDown, SPin.KeyDown, SPhone.KeyDown, TCharges.KeyDown, CMB_Shipping.KeyDown, TDeliveryBy.KeyDown
        ' Enter acts like Tab in the listed editors, moving focus to the next control in tab
        ' order.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub
    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Collects failures instead of stopping at the first one, so every invalid field gets its
        ' ErrorText in a single click.
        Dim error_check As Boolean = False
        If CMB_Shipping.Text = "E-INVOICE" Or CMB_Shipping.Text = "E-INVOICE WITH E-WAY" Then
            If TName.Text = "" Then
                TName.ErrorText = "Invalid Name"
                error_check = True
            Else
                TName.ErrorText = ""
            End If
            If TAddress1.Text = "" Then
                TAddress1.ErrorText = "Invalid Address1"
                error_check = True
            Else
                TAddress1.ErrorText = ""
            End If
            If TCity.Text = "" Then
                TCity.ErrorText = "Invalid City"
                error_check = True
            Else
                TCity.ErrorText = ""
            End If
            ' Accepts an empty phone or exactly 10 characters: "" passes, "98765" fails.
            Dim p As Int16 = Len(TPhone.Text)
            If p <> 10 And p <> 0 Then
                TPhone.ErrorText = "Invalid Phone"
                error_check = True
            Else
                TPhone.ErrorText = ""
            End If
            Dim ph As Int16 = Len(SPhone.Text)
            If ph <> 10 And ph <> 0 Then
                SPhone.ErrorText = "Invalid Phone"
                error_check = True
            Else
                SPhone.ErrorText = ""
            End If
            If TPin.Text = "" Then
                TPin.ErrorText = "Invalid Pin"
                error_check = True
            Else
                TPin.ErrorText = ""
            End If
            If TGST.Text = "" Then
                TGST.ErrorText = "Invalid GST"
                error_check = True
            Else
                TGST.ErrorText = ""
            End If
            If TState.Text = "" Then
                TState.ErrorText = "Invalid State"
                error_check = True
            Else
                TState.ErrorText = ""
            End If
            ' Stops before the transport checks, so their errors only appear once the party fields
            ' pass.
            If error_check = True Then Exit Sub
            If CMB_Shipping.Text = "E-INVOICE WITH E-WAY" Or status = "E-Way" Then
                Dim p1 As Int16 = Len(SPhone.Text)
                If p1 > 10 Then
                    SPhone.ErrorText = "Invalid Phone"
                    error_check = True
                Else
                    SPhone.ErrorText = ""
                End If
                ' Val reads the leading number, so "" or "abc" gives 0 and fails, while "12km"
                ' gives 12 and passes.
                If Val(Distance.Text) = "0" Then
                    Distance.ErrorText = "Invalid Distance"
                    error_check = True
                Else
                    Distance.ErrorText = ""
                End If
                If VehType.Text = "" Then
                    VehType.ErrorText = "Invalid VehType"
                    error_check = True
                Else
                    VehType.ErrorText = ""
                End If
                If TVehicle.Text = "" Then
                    TVehicle.ErrorText = "Invalid TVehicle"
                    error_check = True
                Else
                    TVehicle.ErrorText = ""
                End If

            End If
        End If
        ' Outside the e-invoice choices nothing is checked and the save runs directly.
        If error_check = True Then Exit Sub

        Try
            ' Stores only the numeric part of Distance; a failed update is swallowed and the
            ' dialog still returns OK.
            Dim updateStatusQuery As String = "Update Master_Account Set Distance='" & Val(Distance.Text) & "' Where id='" & AccountId & "'"
            Cmd_Execute(updateStatusQuery)
        Catch ex As Exception
        End Try
        ' Tells the ShowDialog caller the details were accepted.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
  
    Private Sub frmShipping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadBank()
    End Sub
    Private Sub frmShipping_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Picks the first shipping choice if the caller set none, then focuses it so Enter-to-Tab
        ' starts there.
        If CMB_Shipping.SelectedIndex = -1 Then CMB_Shipping.SelectedIndex = 0
        CMB_Shipping.Focus()
    End Sub

    Private Sub BTN_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Cancel.Click
        ' On a modal form, setting DialogResult closes it without an explicit Close.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub GroupControl1_CustomButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        ' Root and account type are read only to pass on to EDIT_ACCOUNT.
        Dim rootName As String = SingleString("Select Root from Master_account where id='" & AccountId & "'")
        Dim accountType As String = SingleString("Select Accounttype from Master_account where id='" & AccountId & "'")
        ' Fields are reloaded only when EDIT_ACCOUNT returns True.
        If EDIT_ACCOUNT(TName, AccountId, rootName, CInt(accountType), TName.Text, "") Then
            Dim dt As New Data.DataTable
            ' ISNULL turns a null Pin into "", so assigning Pin below does not meet a DBNull
            ' value.
            dt = Get_Datatable("Select FullName,Address1,Address2,City,ISNULL(Pin,'') AS PIN,Phone1,Registerno,name,State,IsNull(Distance,0) as Distance from Master_Account Where ID='" & AccountId & "'")
            If dt.Rows.Count <> 0 Then
                TName.Text = dt.Rows(0).Item("FullName")
                TAddress1.Text = dt.Rows(0).Item("Address1")
                TAddress2.Text = dt.Rows(0).Item("Address2").ToString()
                TCity.Text = dt.Rows(0).Item("City").ToString()
                TPin.Text = dt.Rows(0).Item("Pin")
                TPhone.Text = dt.Rows(0).Item("Phone1").ToString()
                TState.Text = dt.Rows(0).Item("State").ToString()
                TGST.Text = dt.Rows(0).Item("Registerno").ToString()
                Try
                    ' The state code is the first two characters of the registration number, e.g.
                    ' "27AB…" gives "27"; a shorter value throws and is caught, leaving TStatecode
                    ' unchanged.
                    TStatecode.Text = dt.Rows(0).Item("Registerno").ToString().Substring(0, 2)
                Catch ex As Exception
                End Try
                If TransMode.Text = "" Then
                    TransMode.SelectedIndex = 0
                End If
                If VehType.Text = "" Then
                    VehType.SelectedIndex = 0
                End If
                ' Ship-to fields are overwritten with the buyer's details, replacing anything
                ' typed there before.
                SName.Text = TName.Text
                SAddress1.Text = dt.Rows(0).Item("Address1")
                SAddress2.Text = dt.Rows(0).Item("Address2").ToString()
                SCity.Text = dt.Rows(0).Item("City").ToString()
                SPin.Text = dt.Rows(0).Item("Pin")
                SPhone.Text = dt.Rows(0).Item("Phone1").ToString()
            End If
        End If
    End Sub
    Private Sub GroupControl1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupControl1.Paint

    End Sub
  
End Class
