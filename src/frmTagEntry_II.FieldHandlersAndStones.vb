' Keeps a tag entry form's figures in step with its inputs. Weights, making charge, wastage and
' sales value are recomputed from unit, product and weight-band lookups, each run through
' SingleDecimal or SingleString and written back into the text boxes. Picking a product or purity
' reloads the values that depend on it. The stone and diamond grid keeps each row's
' Master_Stonelist Id in the row Tag, where 0 or empty means not stored yet. While the batch ID is
' 0, rows live only in the grid until Save_Stonedetails inserts them; for a saved batch, rows are
' inserted at once and updated in place by CellEndEdit.
Imports Newtonsoft.Json
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmTagEntry_II
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents is what lets DGV_CellEndEdit attach with Handles GV.CellEndEdit; each row's Tag
    ''' holds the stored Master_Stonelist Id.
    ''' </summary>
    Public WithEvents GV As MyDataGridView

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, e.g. 22'K
    ''' becomes 22''K; Convert.ToString turns Nothing into an empty string.
    ''' </summary>
    Private Function SqlText(value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Shared by four inputs, so any edit reruns the whole chain. Less weight comes first, then net
    ''' weight, then sales value. Nothing runs while nochange is True.
    ''' </summary>
    Private Sub StWt_TextChanged(sender As System.Object, e As System.EventArgs) Handles StWt.TextChanged, GrsWeight.TextChanged, DdWt.TextChanged, Pieces.TextChanged
        If nochange = False Then
            ' Each unit's QTY is a multiplier into the gross-weight unit, e.g. StWt 10 at QTY 0.2
            ' plus DdWt 5 at QTY 0.2 gives LessWeight 3.
            Dim _Quantity As Decimal = SingleDecimal("SELECT QTY FROM MASTER_UNIT WHERE NAME='" & SqlText(DdUnit.Text) & "'")
            Dim _StQty As Decimal = SingleDecimal("SELECT QTY FROM MASTER_UNIT WHERE NAME='" & SqlText(StUnit.Text) & "'")
            LessWeight.Text = Val(StWt.Text) * _StQty + Val(DdWt.Text) * _Quantity

            ' Net is gross minus less, e.g. 12 - 3 = 9; it is parsed back from LessWeight.Text, so
            ' the line above must run first.
            NetWeight.Text = Val(GrsWeight.Text) - Val(LessWeight.Text)
            Salesvalue.Text = Val(NetWeight.Text) * Val(SalesRate.Text)
            ' PurchaseRate.Tag holds a rate per unit of gross weight; the shown purchase rate is
            ' that rate times the gross weight.
            PurchaseRate.Text = Val(GrsWeight.Text) * Val(PurchaseRate.Tag)
            If VAType.Text = "ITEM" Then
                ' In ITEM mode MaxMc.Tag holds the making-charge rate. With OVNo filled, the rate
                ' is shown as it is. Otherwise it is multiplied by gross weight and rounded to a
                ' whole number, e.g. 12.4 * 50 = 620.
                If Not Val(MaxMc.Tag) = 0 Then
                    If Not OVNo.Text = "" Then
                        MaxMc.Text = Val(MaxMc.Tag)
                    Else
                        MaxMc.Text = Math.Round(Val(GrsWeight.Text) * Val(MaxMc.Tag), 0)
                    End If
                End If
            ElseIf VAType.Text = "TABLE" Then
                ' In TABLE mode wastage and making charge come from the product's weight band that
                ' contains the gross weight; no matching band yields whatever SingleDecimal
                ' returns for no row.
                MaxWastagesRate.Text = SingleDecimal("Select Wastages from Master_WMTable Where Product=(Select Id from Master_Product Where Name='" & SqlText(Productname.Text) & "') And '" & Val(GrsWeight.Text) & "' Between Weightfrom and Weightto")
                MaxMc.Text = SingleDecimal("Select MakingCharges from Master_WMTable Where Product=(Select Id from Master_Product Where Name='" & SqlText(Productname.Text) & "') And '" & Val(GrsWeight.Text) & "' Between Weightfrom and Weightto")
            End If
            ' Overrides the weight-wise value set above when the price type matches; with any
            ' other price type that weight-wise value stays.
            If Pricetype.Text.ToUpper = "WEIGHT WISE RATE" Then
                Salesvalue.Text = Val(NetWeight.Text) * Val(SalesRate.Text)
            ElseIf Pricetype.Text.ToUpper = "PIECE WISE RATE" Then
                ' A nonzero GrsWeight.Tag is a per-weight rate, so SalesRate becomes rate times
                ' gross. Setting SalesRate.Text also fires SalesRate_TextChanged, which computes
                ' the same Pieces * SalesRate product.
                If Not Val(GrsWeight.Tag) = 0 Then
                    SalesRate.Text = Val(GrsWeight.Tag) * Val(GrsWeight.Text)
                    Salesvalue.Text = Val(Pieces.Text) * Val(SalesRate.Text)
                Else
                    Salesvalue.Text = Val(Pieces.Text) * Val(SalesRate.Text)
                End If
            ElseIf Pricetype.Text.ToUpper = "BOTH" Then
                ' BOTH multiplies all three, e.g. 2 pieces * 9 net * 100 = 1800.
                Salesvalue.Text = Val(Pieces.Text) * Val(NetWeight.Text) * Val(SalesRate.Text)
            ElseIf Pricetype.Text.ToUpper = "FIXED" Then
                Salesvalue.Text = Val(SalesRate.Text)
            End If

        End If

    End Sub

    Private Sub Purity_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Purity.SelectedIndexChanged
        ' Purity.Tag must be set first, because the touch value is looked up by that group ID.
        Purity.Tag = SingleDecimal("Select ID from Master_Group Where Name='" & SqlText(Purity.Text) & "'")
        TTouch.Text = SingleDecimal("Select Value from Master_Group Where ID='" & Val(Purity.Tag) & "'")
    End Sub
    Private Sub PictureEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub GroupControl5_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles GroupControl5.Paint

    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        ' Add keeps the chosen path in both ImageLocation and Tag. Remove clears both, and for a
        ' saved batch it also nulls the stored image at once instead of waiting for a save.
        If e.Button.Properties.Caption = "Add" Then
            Dim op As New OpenFileDialog
            op.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png"
            If op.ShowDialog = Windows.Forms.DialogResult.OK Then
                TImage.ImageLocation = op.FileName
                TImage.Tag = op.FileName
            End If
        ElseIf e.Button.Properties.Caption = "Remove" Then
            TImage.Tag = ""
            TImage.ImageLocation = Nothing
            If Not ID = 0 Then
                Cmd_Execute("Update Master_Batchlist set Image=Null where ID=" & Val(ID))
            End If

        End If


    End Sub

    Private Sub Productname_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Productname.SelectedIndexChanged

        ' Nothing here runs unless SUB_ITEM_BASIS_TAG_PREFIX is 1; a new record picked outside
        ' loading gets a fresh batch number first.
        If SUB_ITEM_BASIS_TAG_PREFIX = 1 Then

            If Loads = False Then
                If ID = 0 Then
                    NEWBATCHNO(0)
                End If
            End If

            LType.Text = SingleString("Select Type from master_product where NAME='" & SqlText(Productname.Text) & "'")
            Pricetype.Text = SingleString("Select PriceType from master_product where NAME='" & SqlText(Productname.Text) & "'")
            Sizestock = SingleString("Select Size from master_product where NAME='" & SqlText(Productname.Text) & "'")
            ' Size stays editable only when the product's Size column is exactly "YES".
            If Not Sizestock = "YES" Then
                Size.Enabled = False
            Else
                Size.Enabled = True
            End If

            ' Rebuilds the style list from the selected product's styles; a failed query is
            ' swallowed, which can leave the list empty.
            Try

                Style.Properties.Items.Clear()
                Dim dt As New DataTable
                dt = Get_Datatable("Select Name from master_STYLE Where Product=(select id from Master_Product where name='" & SqlText(Productname.Text) & "')")
                For i As Integer = 0 To dt.Rows.Count - 1
                    Style.Properties.Items.Add(dt.Rows(i)(0))

                Next i

            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub BTNDelete_Click(sender As System.Object, e As System.EventArgs) Handles BTNDelete.Click
        ' DialogResult OK closes the form only after the delete succeeds; on failure the form
        ' stays open unchanged.
        Dim resp As String = Cus_Msg_Box("Delete", "Confirm To Delete?", False, "", "YESNO")
        If resp = "YES" Then
            If Cmd_Execute("Delete from Master_Batchlist Where ID='" & Val(ID) & "'") Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Repeats the price-type rules of StWt_TextChanged but ignores nochange, and its piece-wise
    ''' branch does not apply GrsWeight.Tag.
    ''' </summary>
    Private Sub SalesRate_TextChanged(sender As System.Object, e As System.EventArgs) Handles SalesRate.TextChanged
        If Pricetype.Text.ToUpper = "WEIGHT WISE RATE" Then
            Salesvalue.Text = Val(NetWeight.Text) * Val(SalesRate.Text)
        ElseIf Pricetype.Text.ToUpper = "PIECE WISE RATE" Then
            Salesvalue.Text = Val(Pieces.Text) * Val(SalesRate.Text)
        ElseIf Pricetype.Text.ToUpper = "BOTH" Then
            Salesvalue.Text = Val(Pieces.Text) * Val(NetWeight.Text) * Val(SalesRate.Text)
        ElseIf Pricetype.Text.ToUpper = "FIXED" Then
            Salesvalue.Text = Val(SalesRate.Text)
        End If
    End Sub


    Private Sub LTag_Click(sender As Object, e As System.EventArgs) Handles LTag.Click
        ' Manual numbers apply only to unsaved records. A batch number that already exists in
        ' Master_Batchlist is refused, and TagNo keeps its old value.
        If ID = 0 Then
            Dim Insertnewtag As String = Cus_Msg_Box("Enter Manual Tag", "Enter Tag No!", True, TagNo.Text, "OK")
            Dim dt As Integer = SingleInteger("Select count(*) from Master_Batchlist where Batchno='" & SqlText(Insertnewtag) & "'", False)
            If Not dt = 0 Then
                Cus_Msg_Box("Tag", "Tag No Already Exist", False, "", "OK")
                Exit Sub
            End If
            TagNo.Text = Insertnewtag
        End If
    End Sub

    Private Sub LabelControl32_Click(sender As System.Object, e As System.EventArgs)
        Using f As New PASSWORDFORM
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Only a password matching an ADMIN or MANAGER user unlocks Productname. The list
                ' is then refilled with products whose name or parent equals Titletxt.
                If Not 0 = SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & SqlText(f.TextBox1.Text) & "'", False) Then
                    Productname.Enabled = True
                    Dim dt As New DataTable
                    dt = Get_Datatable("Select Name from Master_Product Where (Name ='" & SqlText(Titletxt.Text) & "' OR parent ='" & SqlText(Titletxt.Text) & "')  ")
                    Productname.Properties.Items.Clear()
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Productname.Properties.Items.Add(dt.Rows(i)(0))
                    Next i


                End If
            End If

        End Using
    End Sub

    Private Sub GC_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs)
        Dim Num As Integer = 0
        Dim RowNum As Decimal = GV.Rows.Count
        Dim Msg As String = Cus_Msg_Box("Enter Type", "Type (S->Stone,D->Diamond*)", True, "OK", "OK")
        Dim Type As String = ""

        ' Any answer containing "s" in any case gives Stone and anything else gives Diamond, so
        ' the "OK" default becomes Diamond.
        If Msg.ToString.ToLower.Contains("s") Then
            Type = "Stone"
        Else
            Type = "Diamond"
        End If

        ' For a saved batch the row is stored right away with zero values and its new Id is put in
        ' the row Tag. Without an ID the grid row gets no Tag, so Save_Stonedetails inserts it
        ' later.
        If Not Val(ID) = 0 Then
            ' The timestamp doubles as the key for finding the inserted row. It has whole-second
            ' precision, so Max(Id) picks the latest of several rows inserted for the same batch
            ' in one second.
            Dim dt As String = Format(Now, "ddMMyyy hh:mm:ss tt")
            If Cmd_Execute("Insert Into Master_Stonelist(Batchno,Type,Weight,Size,Amount,Description,Time)Values('" & Val(ID) & "','" & SqlText(Type) & "','0','0',0,0,'" & dt & "')") Then
                GV.Rows.Add()

                GV.Rows(RowNum).Cells(DeleteButton.Name).Value = "Del"
                GV.Rows(RowNum).Cells(SType.Name).Value = Type
                GV.Rows(RowNum).Tag = SingleInteger("Select Max(Id) from Master_Stonelist Where Batchno='" & Val(ID) & "'  And Time='" & dt & "'", False)
            End If


        ElseIf Val(ID) = 0 Then
            GV.Rows.Add()

            GV.Rows(RowNum).Cells(DeleteButton.Name).Value = "Del"
            GV.Rows(RowNum).Cells(SType.Name).Value = Type

        End If


    End Sub
    ''' <summary>
    ''' Inserts only rows whose Tag is 0, then stores the new Id in Tag, so a repeated call does not
    ''' insert them again. An error stops the loop with a message.
    ''' </summary>
    Sub Save_Stonedetails()
        Try

            For I As Integer = 0 To GV.RowCount - 1
                ' Formatted per row so the insert and the Id lookup below use the identical
                ' string.
                Dim dts As String = Format(Now, "ddMMyyy hh:mm:ss tt")


                ' An empty Tag gives Val 0, so both new rows and rows added while the batch was
                ' unsaved are inserted here.
                If Val(GV.Rows(I).Tag) = 0 Then
                    If Cmd_Execute("Insert Into Master_Stonelist(Batchno,Type,Weight,Size,Amount,Description,Time)Values('" & Val(ID) & "','" & SqlText(GV.Rows(I).Cells(SType.Name).Value) & "','" & SqlText(GV.Rows(I).Cells(SWeight.Name).Value) & "','" & SqlText(GV.Rows(I).Cells(SSize.Name).Value) & "','" & SqlText(GV.Rows(I).Cells(SAmount.Name).Value) & "','" & SqlText(GV.Rows(I).Cells(SDescription.Name).Value) & "','" & dts & "')") Then
                        GV.Rows(I).Tag = SingleInteger("Select Max(Id) from Master_Stonelist Where Batchno='" & Val(ID) & "'  And Time='" & dts & "'", False)
                    Else
                        Cus_Msg_Box("Stone Details", "Stone row " & (I + 1) & " not saved", False, "", "OK") : Exit Sub
                    End If
                End If
            Next I
        Catch ex As Exception
            Cus_Msg_Box("Stone Details", ex.Message, False, "", "OK")
        End Try
    End Sub
    Sub Load_Stonedetails()
        Try
            Dim dt As New DataTable
            ' Clears the grid and rebuilds it from the batch's stored rows. Each Tag gets the
            ' database Id, so later edits update rows in place and Save_Stonedetails skips them.
            dt = Get_Datatable("Select ID,Type,Weight,Size,Amount,Description from Master_Stonelist Where Batchno='" & Val(ID) & "'")
            GV.Rows.Clear()
            For I As Integer = 0 To dt.Rows.Count - 1
                GV.Rows.Add()
                GV.Rows(I).Tag = dt.Rows(I)("ID")
                GV.Rows(I).Cells(SType.Name).Value = dt.Rows(I)("Type")
                GV.Rows(I).Cells(SWeight.Name).Value = dt.Rows(I)("Weight")
                GV.Rows(I).Cells(DeleteButton.Name).Value = "Del"
                GV.Rows(I).Cells(SSize.Name).Value = dt.Rows(I)("Size")
                GV.Rows(I).Cells(SAmount.Name).Value = dt.Rows(I)("Amount")
                GV.Rows(I).Cells(SDescription.Name).Value = dt.Rows(I)("Description")
            Next
        Catch ex As Exception
            Cus_Msg_Box("Stone Details", ex.Message, False, "", "OK")
        End Try
    End Sub

    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GV.CellEndEdit

        Try

            ' Normalises whatever was typed, e.g. "sap" becomes Stone while "d" or an empty cell
            ' becomes Diamond, before the row is written.
            If Convert.ToString(GV.Rows(e.RowIndex).Cells(SType.Name).Value).ToLower.Contains("s") Then
                GV.Rows(e.RowIndex).Cells(SType.Name).Value = "Stone"
            Else
                GV.Rows(e.RowIndex).Cells(SType.Name).Value = "Diamond"
            End If

            ' Only stored rows (Tag nonzero) are updated here; unsaved rows keep their edits in
            ' the grid until Save_Stonedetails inserts them.
            If Not Val(GV.Rows(e.RowIndex).Tag) = 0 Then
                Cmd_Execute("Update Master_Stonelist Set TYPE='" & SqlText(GV.Rows(e.RowIndex).Cells(SType.Name).Value) & "',Weight='" & SqlText(GV.Rows(e.RowIndex).Cells(SWeight.Name).Value) & "',Size='" & SqlText(GV.Rows(e.RowIndex).Cells(SSize.Name).Value) & "',Amount='" & SqlText(GV.Rows(e.RowIndex).Cells(SAmount.Name).Value) & "',Description='" & SqlText(GV.Rows(e.RowIndex).Cells(SDescription.Name).Value) & "' Where ID='" & Val(GV.Rows(e.RowIndex).Tag) & "'")
            End If
        Catch ex As Exception
            Cus_Msg_Box("Stone Details", ex.Message, False, "", "OK")
        End Try

    End Sub

End Class
