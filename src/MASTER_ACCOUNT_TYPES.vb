' Shows a dialog that lays out numbered type names in a four-column grid and returns the one the
' user picks. The text of TITLELabel selects the set: fixed lists for account, product and cash
' types, or, for PRINT, the rows of the query held in TITLELabel.Tag. Load fills the id-to-name
' table AList (plus PRList for PRINT), then AccountGrid reads it to place cells, each tagged with
' its id. A click or Enter copies the chosen cell into CAccountType and LAccountID and closes the
' dialog with OK. Saved GridAdjustment rows can replace the account and cash lists, and the
' template button writes the current list back there.
Imports DevExpress.XtraSpreadsheet.Model
Public Class MASTER_ACCOUNT_TYPES
    ''' <summary>
    ''' Maps each id to its name. Hashtable.Add throws on a duplicate id, so every source that fills
    ''' it must give distinct ids.
    ''' </summary>
    Dim AList As New Collections.Hashtable
    Dim VList As New Collections.Hashtable
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    ''' <summary>
    ''' Releasing the label's mouse capture and passing a caption hit-test message to the default
    ''' window procedure lets the user drag the whole window by its title label.
    ''' </summary>
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            Dim msg As Message = Message.Create(Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
    ''' <summary>
    ''' PRINT mode only: maps each id to its absolute value, which AccountGrid reads to mark rows
    ''' whose id is 1 or -1.
    ''' </summary>
    Dim PRList As New Collections.Hashtable
    ''' <summary>
    ''' Appending "" turns Nothing or DBNull into "", and doubling single quotes keeps the value
    ''' inside the quoted SQL literal it is pasted into.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        Return CStr(Value & "").Replace("'", "''")
    End Function
    ''' <summary>The option value as text; a missing option (Nothing) or DBNull gives "".</summary>
    Private Function C_String(ByVal Value As Object) As String
        Return CStr(Value & "")
    End Function
    Private Sub MASTER_ACCOUNT_TYPES_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default-setting buttons only act in PRINT mode, so they are shown only then.
        If TITLELabel.Text = "PRINT" Then
            BTNSetdefault.Visible = True
            BTNSetdefaultthis.Visible = True
            BTNUnSETDefault.Visible = True
        Else
            BTNSetdefault.Visible = False
            BTNSetdefaultthis.Visible = False
            BTNUnSETDefault.Visible = False
        End If
        AList.Clear()
        Dim Car As String = "DOCTOR"
        Dim Staff As String = "STAFF"
        Dim CarOquery As String
        ' When the Petrolbunk option is "1", ids 6 and 7 of the account list take the labels NOSIL
        ' and VEHICLE; a missing option gives "" and keeps STAFF and DOCTOR.
        CarOquery = C_String(MAINFORM.GENERAL_OPTIONS_1("Petrolbunk"))
        If CarOquery = "1" Then
            Car = "VEHICLE"
            Staff = "NOSIL"
        End If
        If TITLELabel.Text = "ACCOUNT INFO" Then

            AList.Add(1, "CASH")
            AList.Add(2, "COMPANY")
            AList.Add(3, "CUSTOMER")
            AList.Add(4, "SUPPLIER")
            AList.Add(5, "BANK")
            AList.Add(6, Staff)
            AList.Add(7, Car)
            AList.Add(8, "PATIENT")
            AList.Add(9, "INCOME")
            AList.Add(10, "EXPENSES")
            AList.Add(11, "FRIENDSANDFAMILY")
            AList.Add(12, "LIABLITIES")
            AList.Add(13, "STUDENTS")
            AList.Add(14, "POINTSCUSTOMER")
            AList.Add(15, "REFERRER")
            AList.Add(16, "DISCOUNT")
            AList.Add(17, "ASSERT")
            AList.Add(18, "COMBINATION")
            AList.Add(101, "SALES")
            AList.Add(102, "SALESRETURN")
            AList.Add(103, "SALESPERFORMA")
            AList.Add(104, "SALESORDER")
            AList.Add(105, "DELIVERYNOTE")
            AList.Add(201, "PURCHASE")
            AList.Add(202, "PURCHASERETURN")
            AList.Add(203, "PURCHASEPERFORMA")
            AList.Add(204, "PURCHASEORDER")
            AList.Add(205, "MATERIALRECEIPT")
            AList.Add(206, "INDENTENTRY")
            AList.Add(301, "OPENINGSTOCK")
            AList.Add(302, "SHORTAGES")
            AList.Add(303, "EXCESS")
            AList.Add(304, "PHYSICALSTOCK")
            AList.Add(305, "DAMAGED")
            AList.Add(306, "EXPIREDSTOCK")
            AList.Add(307, "INTERNALCONSUMPTION")
            AList.Add(308, "PRODUCTION")
            AList.Add(309, "INTERNALTRANSFER")
            AList.Add(310, "RAWMATERIAL")
        ElseIf TITLELabel.Text = "PRODUCT INFO" Then
            AList.Add(1, "MANUFACTURER")
            AList.Add(2, "STYLE")
            AList.Add(3, "COLOR")
            AList.Add(4, "PATTERN")
            AList.Add(5, "SIZE")
            AList.Add(6, "BENEFIT")
        ElseIf TITLELabel.Text = "CASH INFO" Then
            AList.Add(401, "CASHRECEIPT")
            AList.Add(402, "CASHPAYMENT")
            AList.Add(403, "BANKRECEIPT")
            AList.Add(404, "BANKPAYMENT")
            AList.Add(405, "PDCRECEIPT")
            AList.Add(406, "PDCPAYMENT")
            AList.Add(407, "OPENINGBALANCE")
            AList.Add(408, "DEBITNOTE")
            AList.Add(409, "CREDITNOTE")
            AList.Add(410, "JOURNALENTRY")
        ElseIf TITLELabel.Text = "PRINT" Then
            ' TITLELabel.Tag must hold a query whose first column is a numeric id and whose second
            ' is the name. A title matching no branch leaves AList empty and the grid shows one
            ' blank row.
            Dim LDTable As New DataTable
            LDTable = Get_Datatable(TITLELabel.Tag)
            Dim AbsVal As Integer
            PRList.Clear()
            For i = 0 To LDTable.Rows.Count - 1
                AList.Add(CInt(Val(LDTable.Rows(i).Item(0))), (LDTable.Rows(i).Item(1)))
                AbsVal = (Val(LDTable.Rows(i).Item(0)))
                ' Example: an id of -1 stores 1 in PRList under key -1, so that entry is painted
                ' red.
                AbsVal = Math.Abs(AbsVal)
                PRList.Add(CInt(Val(LDTable.Rows(i).Item(0))), AbsVal)
            Next
        End If

        AccountGrid()
    End Sub
    Sub AccountGrid()
        Dim CD As Integer = 0
        Dim RD As Integer = 0

        dgv.Rows.Clear()

        ' Row 0 is created up front; the loop adds each later row only when four cells have been
        ' filled.
        dgv.Rows.Add()
        Dim ALSortedList As New ArrayList
        For Each strKey As String In AList.Keys
            ALSortedList.Add(CInt(Val(strKey)))
        Next
        ' Sorting the ids makes the default lists appear in ascending id order, whatever order the
        ' Hashtable enumerates them in.
        ALSortedList.Sort()
        If TITLELabel.Text = "ACCOUNT INFO" Or TITLELabel.Text = "CASH INFO" Then
            Dim LDTable As New DataTable
            LDTable = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & SqlText(TITLELabel.Text) & "' and ISNull(Visiblity,1) =1 Order By Display_At")
            Dim LDArray As New ArrayList
            ' Saved layout rows replace the built-in list only when at least one exists. Their
            ' Width column is used as the id, and ALSortedList is refilled in Display_At order
            ' without re-sorting, so the saved order wins.
            If LDTable.Rows.Count <> 0 Then
                AList.Clear()
                ALSortedList.Clear()
            End If
            For i = 0 To LDTable.Rows.Count - 1
                AList.Add(CInt(Val(LDTable.Rows(i).Item(1))), LDTable.Rows(i).Item(0).ToString.ToLower)
                ALSortedList.Add(CInt(Val(LDTable.Rows(i).Item(1))))
            Next
        End If
        For i = 0 To ALSortedList.Count - 1
            Dim RF As String = CStr(AList(ALSortedList(i)))
            Dim VF As String = CStr(ALSortedList(i))
            ' Entries named exactly "customer" (lowercase, as saved layout names become) are
            ' skipped without using up a cell.
            If RF = "customer" Then Continue For
            ' Four cells per row: with ten entries, rows 0 and 1 are full and row 2 gets two
            ' cells.
            If CD = 4 Then
                CD = 0

                RD = RD + 1
                dgv.Rows.Add()
            End If

            If TITLELabel.Text = "PRINT" Then
                ' PRINT names must be at least four characters long. The cell shows the text after
                ' the fourth character, and the tooltip keeps the first three, which the click
                ' handlers pass back in AccessibleDescription.
                dgv.Rows(RD).Cells(CD).Value = RF.Substring(4)
                dgv.Rows(RD).Cells(CD).ToolTipText = RF.Substring(0, 3)

                If RF.Substring(0, 3) = "EVSANO" Then
                    dgv.Rows(RD).Cells(CD).Style.ForeColor = Color.Green
                Else
                    dgv.Rows(RD).Cells(CD).Style.ForeColor = Color.DarkBlue
                End If
                Try
                    ' A missing or non-numeric PRList entry is swallowed here, so the cell just
                    ' keeps its default background.
                    If (Val(PRList(CInt(Val(VF))))) = 1 Then

                        dgv.Rows(RD).Cells(CD).Style.BackColor = Color.Red

                    End If
                Catch ex As Exception

                End Try

                dgv.Rows(RD).Cells(CD).Tag = VF
            Else
                dgv.Rows(RD).Cells(CD).Value = RF.ToLower
                dgv.Rows(RD).Cells(CD).Tag = VF
            End If
            CD = CD + 1
        Next

    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        Try
            ' Clicks on blank cells do nothing. A header click gives index -1, and the resulting
            ' exception also exits.
            If dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "" Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        CAccountType.Text = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        CAccountType.AccessibleDescription = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText
        ' The cell Tag carries the id as text; Val turns it back into a number for LAccountID.
        LAccountID.Text = Val(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub dgv_KeyDown(sender As Object, e As KeyEventArgs) Handles dgv.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' With no current cell or an empty value, the exception is swallowed and the dialog
            ' stays open. This path upper-cases the name; the click path keeps it as displayed.
            Try
                CAccountType.Text = dgv.CurrentCell.Value.ToString.ToUpper
                CAccountType.AccessibleDescription = dgv.CurrentCell.ToolTipText
                LAccountID.Text = Val(dgv.CurrentCell.Tag)
                Me.DialogResult = Windows.Forms.DialogResult.OK

            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub BTNTemplate_Click(sender As Object, e As EventArgs) Handles BTNTemplate.Click
        Dim ALSortedList As New ArrayList
        For Each strKey As String In AList.Keys
            ALSortedList.Add(CInt(Val(strKey)))
        Next
        ALSortedList.Sort()
        Dim Mode As Boolean = False
        For i = 0 To ALSortedList.Count - 1
            ' Each entry is stored in ascending id order, keyed by name and grid. The id goes in
            ' Width and the position in Display_at, which is the pair AccountGrid reads back.
            If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & SqlText(AList(ALSortedList(i))) & "' And GridName='" & SqlText(TITLELabel.Text) & "'", False) = 0 Then
                Mode = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & SqlText(TITLELabel.Text) & "','" & SqlText(AList(ALSortedList(i))) & "','" & ALSortedList(i) & "','" & SqlText(AList(ALSortedList(i))) & "','1','" & i & "')") AndAlso (i = 0 OrElse Mode)
            Else
                ' An existing row only gets its id refreshed. Its Display_at is kept, so saved
                ' ordering survives a re-run. Cmd_Execute is evaluated before the AndAlso, so
                ' every statement runs even after one fails.
                Mode = Cmd_Execute("Update GridAdjustment Set Width='" & ALSortedList(i) & "' Where Field='" & SqlText(AList(ALSortedList(i))) & "' And GridName='" & SqlText(TITLELabel.Text) & "'") AndAlso (i = 0 OrElse Mode)
            End If
        Next
        ' Mode is true only when every statement succeeded, so an empty list shows no message.
        If Mode = True Then
            MsgBox("Stored Successfully")
        End If
    End Sub

    Private Sub BTNSetdefaultthis_Click(sender As Object, e As EventArgs) Handles BTNSetdefaultthis.Click
        If TITLELabel.Text = "PRINT" Then
            Try

                If dgv.CurrentCell.Value <> "" Then
                    Debug.Print("update evsano_page_settings set SetDefault  =0 ")
                    ' Clearing the flag on every page setting first and then setting it on the
                    ' chosen id leaves that one as the only default, provided both statements
                    ' succeed.
                    Cmd_Execute("update evsano_page_settings set SetDefault  =0 ")
                    Cmd_Execute("update evsano_page_settings set SetDefault  =1 Where ID='" & Val(dgv.CurrentCell.Tag) & "' ")

                End If

            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub BTNSetdefault_Click(sender As Object, e As EventArgs) Handles BTNSetdefault.Click
        Try
            If TITLELabel.Text = "PRINT" Then
                If dgv.CurrentCell.Value <> "" Then
                    ' Marks the chosen id as a default without clearing the others, so several can
                    ' be default at once.
                    Cmd_Execute("update evsano_page_settings set SetDefault  =1 Where ID='" & Val(dgv.CurrentCell.Tag) & "' ")
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTNUnSETDefault_Click(sender As Object, e As EventArgs) Handles BTNUnSETDefault.Click
        Try
            If TITLELabel.Text = "PRINT" Then
                If dgv.CurrentCell.Value <> "" Then
                    ' Clears the default flag of the chosen id only. Errors such as a missing
                    ' current cell are ignored.
                    Cmd_Execute("update evsano_page_settings set SetDefault  =0 Where ID='" & Val(dgv.CurrentCell.Tag) & "' ")
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub
End Class
