Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

Partial Public Class frmTagEntry
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recalculates the derived weights, the purchase value, the wastage and making-charge figures
    ''' and the sales value whenever gross weight, stone weight, diamond weight or pieces change.
    ''' While nochange is True, as it is during LoadData, nothing is recalculated, so the stored
    ''' values shown from the database stay as loaded.
    ''' </summary>
    Private Sub StWt_TextChanged(sender As Object, e As EventArgs) Handles GrsWeight.TextChanged, DdWt.TextChanged, StWt.TextChanged, Pieces.TextChanged
        If nochange = False Then
            ' Stone and diamond weights are entered in their own units, and each unit's QTY from
            ' MASTER_UNIT converts them before they are added to the less weight.
            Dim DdUnitWt As Decimal = SingleDecimal("SELECT QTY FROM MASTER_UNIT WHERE NAME='" & Replace(DdUnit.Text, "'", "''") & "'")
            Dim StUnitWt As Decimal = SingleDecimal("SELECT QTY FROM MASTER_UNIT WHERE NAME='" & Replace(StUnit.Text, "'", "''") & "'")

            ' For example, a stone weight of 5 with unit QTY 0.2 and a diamond weight of 2 with
            ' QTY 0.2 give a less weight of 1 + 0.4 = 1.4.
            LessWeight.Text = Val(StWt.Text) * StUnitWt + Val(DdWt.Text) * DdUnitWt
            ' Net weight is gross minus less weight, so a gross of 10 with the 1.4 above gives
            ' 8.6.
            NetWeight.Text = Val(GrsWeight.Text) - Val(LessWeight.Text)
            ' This weight-based value is assigned again by the Pricetype branch below, and that
            ' later assignment is the one that stays.
            Salesvalue.Text = Val(NetWeight.Text) * Val(SalesRate.Text)

            ' PurchaseRate.Tag holds the per-weight purchase rate and the Text shows the resulting
            ' value, as LoadData loads them. For example, a gross of 10 at a rate of 50 gives 500.
            PurchaseRate.Text = Val(GrsWeight.Text) * Val(PurchaseRate.Tag)

            ' For ITEM, a non-zero MaxMc.Tag is used as a flat charge when an OVNo is present.
            ' Otherwise it is a per-weight charge rounded to a whole number, so 10.4 × 12 = 124.8
            ' becomes 125.
            If VAType.Text = "ITEM" Then
                If Val(MaxMc.Tag) <> 0 Then
                    If OVNo.Text <> "" Then
                        MaxMc.Text = Val(MaxMc.Tag)
                    Else
                        MaxMc.Text = Math.Round(Val(GrsWeight.Text) * Val(MaxMc.Tag), 0)
                    End If
                End If
            ElseIf VAType.Text = "TABLE" Then
                ' For TABLE, the product's Master_WMTable row is the band whose
                ' Weightfrom–Weightto range contains the value. With TOUCHTABLE the purchase touch
                ' selects the band; otherwise the gross weight does.
                If VAPType.Text = "TOUCHTABLE" Then
                    MaxWastagesRate.Text = SingleDecimal("Select Wastages from Master_WMTable Where Product=(Select Id from Master_Product Where Name='" & Replace(Productname.Text, "'", "''") & "') And '" & Val(PurchaseTouch.Text) & "' Between Weightfrom and Weightto")
                    MaxMc.Text = SingleDecimal("Select MakingCharges from Master_WMTable Where Product=(Select Id from Master_Product Where Name='" & Replace(Productname.Text, "'", "''") & "') And '" & Val(PurchaseTouch.Text) & "' Between Weightfrom and Weightto")
                Else
                    MaxWastagesRate.Text = SingleDecimal("Select Wastages from Master_WMTable Where Product=(Select Id from Master_Product Where Name='" & Replace(Productname.Text, "'", "''") & "') And '" & Val(GrsWeight.Text) & "' Between Weightfrom and Weightto")
                    MaxMc.Text = SingleDecimal("Select MakingCharges from Master_WMTable Where Product=(Select Id from Master_Product Where Name='" & Replace(Productname.Text, "'", "''") & "') And '" & Val(GrsWeight.Text) & "' Between Weightfrom and Weightto")
                End If
            End If
            If Pricetype.Text.ToUpper = "WEIGHT" Then
                Salesvalue.Text = Val(NetWeight.Text) * Val(SalesRate.Text)
            ElseIf Pricetype.Text.ToUpper = "PIECE" Then
                ' A non-zero GrsWeight.Tag is multiplied by the gross weight to give the rate.
                ' Setting SalesRate also raises SalesRate_TextChanged before the value is set
                ' here.
                If Val(GrsWeight.Tag) <> 0 Then
                    SalesRate.Text = Val(GrsWeight.Tag) * Val(GrsWeight.Text)
                    Salesvalue.Text = Val(Pieces.Text) * Val(SalesRate.Text)
                Else
                    Salesvalue.Text = Val(Pieces.Text) * Val(SalesRate.Text)
                End If
            ElseIf Pricetype.Text.ToUpper = "BOTH" Then
                ' BOTH multiplies all three, so 2 pieces × 8.6 × 100 gives 1720.
                Salesvalue.Text = Val(Pieces.Text) * Val(NetWeight.Text) * Val(SalesRate.Text)
            ElseIf Pricetype.Text.ToUpper = "FIXED" Then
                ' With FIXED, the rate entered is the whole sales value.
                Salesvalue.Text = Val(SalesRate.Text)
            End If

        End If
    End Sub
    Private Sub Purity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Purity.SelectedIndexChanged
        ' Purity.Tag keeps the group Id, and the group's Value becomes the touch. BTNSave_Click
        ' looks the Id up again from the name.
        Purity.Tag = SingleDecimal("Select ID from Master_Group Where Name='" & Replace(Purity.Text, "'", "''") & "'")
        TTouch.Text = SingleDecimal("Select Value from Master_Group Where ID='" & Val(Purity.Tag) & "'")
    End Sub

    Private Sub PictureEdit1_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub GroupControl5_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles GroupControl5.Paint

    End Sub

    ''' <summary>
    ''' The buttons are told apart by caption, so the handler only works while the captions are
    ''' "Add" and "Remove".
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        If e.Button.Properties.Caption = "Add" Then
            Dim opd As New OpenFileDialog()
            opd.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png"
            If opd.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' ImageLocation previews the picture. The path kept in Tag is what BTNSave_Click
                ' writes to the row once the save succeeds.
                TImage.ImageLocation = (opd.FileName)
                TImage.Tag = opd.FileName


            End If
        ElseIf e.Button.Properties.Caption = "Remove" Then
            ' An empty Tag stops the save from writing an image. For a saved tag, the stored image
            ' is cleared at once, without waiting for a save.
            TImage.Tag = ""
            TImage.ImageLocation = Nothing
            If ID <> 0 Then
                Cmd_Execute("Update Master_Batchlist set Image=Null where ID=" & Val(ID) & "")
            End If
        End If
    End Sub

    Private Sub Productname_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' Nothing happens unless the SUB_ITEM_BASIS_TAG_PREFIX option, read in frmTagEntry_Load,
        ' is 1.
        If SUB_ITEM_BASIS_TAG_PREFIX = 1 Then
            ' During frmTagEntry_Load, Loads is True, so the number that Newdata already produced
            ' is kept. A new tag number is drawn only for an unsaved tag.
            If Not Loads Then
                If ID = 0 Then NEWBATCHNO(0)
            End If

            LType.Text = SingleString("Select Type from master_product where NAME='" & Replace(Productname.Text, "'", "''") & "'")
            Pricetype.Text = SingleString("Select PriceType from master_product where NAME='" & Replace(Productname.Text, "'", "''") & "'")
            Sizestock = SingleString("Select Size from master_product where NAME='" & Replace(Productname.Text, "'", "''") & "'")
            VAPType.Text = SingleString("Select ISNULL(VAType,'DEFAULT') from master_Product where NAME='" & Replace(Productname.Text, "'", "''") & "'")

            ' Size is enabled only when the product's Size setting is "YES", the same condition
            ' under which BTNSave_Click requires a size.
            If Sizestock <> "YES" Then
                Size.Enabled = False
            Else
                Size.Enabled = True
            End If
            ' The style list is cleared first, so a failed query leaves it empty or partly filled
            ' rather than showing another product's styles.
            Try
                Style.Properties.Items.Clear()
                Dim DT As New DataTable
                DT = Get_Datatable("Select Name from master_STYLE Where Product=(select id from Master_Product where name='" & Replace(Productname.Text, "'", "''") & "')")
                For i As Integer = 0 To DT.Rows.Count - 1
                    Style.Properties.Items.Add((DT.Rows(i)(0)))
                Next
            Catch ex As Exception

            End Try
            Try
                ' The recalculation runs again so that the VA lookups use the new product. It
                ' still does nothing while nochange is True.
                StWt_TextChanged(sender, e)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        ' Cus_Msg_Box returns the chosen answer as text, and only "YES" goes on to delete.
        Dim ans As String = Cus_Msg_Box("Delete", "Confirm To Delete?", False, "", "YESNO")
        If ans = "YES" Then
            If Cmd_Execute("Delete from Master_Batchlist Where ID='" & Val(ID) & "'") Then
                ' A successful delete ends the form with OK.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the pricing branch of StWt_TextChanged without the nochange guard. In PIECE mode it
    ''' always uses pieces × rate and ignores GrsWeight.Tag.
    ''' </summary>
    Private Sub SalesRate_TextChanged(sender As Object, e As EventArgs) Handles SalesRate.TextChanged
        If Pricetype.Text.ToUpper = "WEIGHT" Then
            Salesvalue.Text = Val(NetWeight.Text) * Val(SalesRate.Text)
        ElseIf Pricetype.Text.ToUpper = "PIECE" Then
            Salesvalue.Text = Val(Pieces.Text) * Val(SalesRate.Text)
        ElseIf Pricetype.Text.ToUpper = "BOTH" Then
            Salesvalue.Text = Val(Pieces.Text) * Val(NetWeight.Text) * Val(SalesRate.Text)
        ElseIf Pricetype.Text.ToUpper = "FIXED" Then
            Salesvalue.Text = Val(SalesRate.Text)
        End If
    End Sub

    Private Sub LTag_Click(sender As Object, e As EventArgs) Handles LTag.Click
        ' A manual tag number can be given only to an unsaved tag. LoadData also disables LTag for
        ' saved tags.
        If ID = 0 Then
            Dim Bno As String = Cus_Msg_Box("Enter Manual Tag", "Enter Tag No!", True, TagNo.Text, "OK")
            Dim TagCount As Integer = SingleInteger("Select count(*) from Master_Batchlist where Batchno='" & Replace(Bno, "'", "''") & "'", False)
            If TagCount <> 0 Then
                Cus_Msg_Box("Tag", "Tag No Already Exist", False, "", "OK")
                Exit Sub
            End If
            Dim OldTag As String = TagNo.Text
            TagNo.Text = Bno
            Try
                ' A number ending in ".." asks for automatic numbering. The text before ".." is
                ' the prefix, and the next number is one above the largest numeric remainder. For
                ' example, "AB.." with AB0007 present gives AB0008.
                If Bno.Contains("..") Then
                    Dim str As String = Bno.Replace("..", "")
                    ' This local ID shadows the form's ID for the rest of the block.
                    Dim ID As Integer = SingleInteger("sELECT ISNULL(MAX(BN),0)+1 FROM (Select CONVERT(DECIMAL(15,0),REPLACE(BatchNo,'" & Replace(str, "'", "''") & "','')) AS BN from Master_BatchList Where BatchNo LIKE '" & Replace(str, "'", "''") & "%')T", False)
                    ' The count starts at 1, so 0 means the query failed (a tag of this prefix with a non-numeric rest).
                    If ID = 0 Then TagNo.Text = OldTag : Cus_Msg_Box("Tag", "Tag No could not be numbered", False, "", "OK") : Exit Sub
                    ' The number is zero-padded to four digits. Numbers of four or more digits are
                    ' used as they are.
                    Dim Bn_no As String = ""
                    If ID.ToString.Length = 1 Then
                        Bn_no = "000"
                    ElseIf ID.ToString.Length = 2 Then
                        Bn_no = "00"
                    ElseIf ID.ToString.Length = 3 Then
                        Bn_no = "0"
                    End If
                    TagNo.Text = str + Bn_no & ID
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub LabelControl32_Click(sender As Object, e As EventArgs)
        Using PASSWORDFORM As New PASSWORDFORM
            If PASSWORDFORM.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Only an ADMIN or MANAGER password unlocks product selection.
                If 0 <> SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Replace(PASSWORDFORM.TextBox1.Text, "'", "''") & "'", False) Then
                    Productname.Enabled = True
                    Dim DT As New DataTable
                    ' The choice is limited to the product named in Titletxt and the products
                    ' whose parent it is.
                    DT = Get_Datatable("Select Name from Master_Product Where (Name ='" & Replace(Titletxt.Text, "'", "''") & "' OR parent ='" & Replace(Titletxt.Text, "'", "''") & "')  ")
                    Productname.Properties.Items.Clear()
                    For i As Integer = 0 To DT.Rows.Count - 1
                        Productname.Properties.Items.Add((DT.Rows(i)(0)))
                    Next

                End If
            End If
        End Using

    End Sub
End Class
