' Runs a stock tally: the expected stock for a chosen section or location is checked against
' scanned tag codes. On load the section list is filled, and choosing a section refills the
' location list. The Load button then queries the stock summary into the Actual grid and empties
' the Manual (verified) grid. Each scan copies the matching actual row into Manual and turns the
' actual row green, and Del undoes that. Every change to either grid ends in Cal, which totals
' pieces and weight for actual, verified and pending.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSTOCKTally
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base class is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents V_Weight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BTNProductLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemcategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Itemname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemtype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SubItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNResetALL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNResetLocation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNResetType As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MProduct As DataGridViewTextBoxColumn
    Friend WithEvents MStyle As DataGridViewTextBoxColumn
    Friend WithEvents MTagno As DataGridViewTextBoxColumn
    Friend WithEvents MType As DataGridViewTextBoxColumn
    Friend WithEvents MHuid As DataGridViewTextBoxColumn
    Friend WithEvents MPcs As DataGridViewTextBoxColumn
    Friend WithEvents MWeight As DataGridViewTextBoxColumn
    Friend WithEvents Del As DataGridViewButtonColumn
    Friend WithEvents Product As DataGridViewTextBoxColumn
    Friend WithEvents SStyle As DataGridViewTextBoxColumn
    Friend WithEvents Tagno As DataGridViewTextBoxColumn
    Friend WithEvents SType As DataGridViewTextBoxColumn
    Friend WithEvents SHuid As DataGridViewTextBoxColumn
    Friend WithEvents SPcs As DataGridViewTextBoxColumn
    Friend WithEvents SWeight As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Set by BTNLoad_Click to LOCATION or SECTION to record how the current Actual rows were
    ''' chosen.
    ''' </summary>
    Private Typeofscan As String = ""

    Private Sub frmSTOCKTally_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The list is cleared before it is filled, so reloading cannot duplicate entries. A
            ' query error is swallowed, which leaves the list empty, and Cal still runs so the
            ' totals show zero.
            SSection.Properties.Items.Clear()
            Dim dt As DataTable = General_Class.Get_Datatable("Select Name From Master_Section")
            For i As Integer = 0 To dt.Rows.Count - 1
                SSection.Properties.Items.Add(dt.Rows(i).Item(0))
            Next
        Catch ex As Exception
        End Try
        Cal()
    End Sub

    ''' <summary>
    ''' The locations offered are those of the chosen section.
    ''' </summary>
    Private Sub SSection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SSection.SelectedIndexChanged
        ' The location text is cleared so that a location from the previous section cannot stay
        ' selected. The query matches locations whose Section equals the ID of the section with
        ' this name. Apostrophes are doubled so that a name containing one stays inside the SQL
        ' string literal.
        Try
            SLocation.Properties.Items.Clear()
            SLocation.Text = ""
            Dim dt As DataTable = General_Class.Get_Datatable("Select Name From Master_Location Where Section in (Select ID From Master_Section where name='" & SSection.Text.Replace("'", "''") & "')")
            For i As Integer = 0 To dt.Rows.Count - 1
                SLocation.Properties.Items.Add(dt.Rows(i).Item(0))
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stock that should be at the chosen location (or, with no location, in the whole
    ''' section) into Actual Stock and starts a new tally: Verified Stock is cleared.
    ''' </summary>
    Private Sub BTNLoad_Click(sender As Object, e As EventArgs) Handles BTNLoad.Click
        ' Both grids are emptied, so verified rows from an earlier tally cannot count against the
        ' stock loaded now.
        Actual.Rows.Clear()
        Manual.Rows.Clear()
        Typeofscan = "LOCATION"
        Dim Condition As String = " Location='" & SLocation.Text.Replace("'", "''") & "'"
        ' With a blank location, the condition widens to every location belonging to the selected
        ' section, through nested subqueries.
        If SLocation.Text.Trim = "" Then
            Typeofscan = "SECTION"
            Condition = " Location In (Select Name from Master_Location Where Section in (Select ID from Master_Section Where Name='" & SSection.Text.Replace("'", "''") & "'))"
        End If
        Try
            ' Only rows with nonzero stock and pieces are loaded. Null tag names and styles become
            ' empty strings, so the tag comparisons in ScanItems see text rather than nulls. If
            ' the query fails, the error is swallowed and Actual stays empty.
            Dim dt As DataTable = General_Class.Get_Datatable("Select Name,IsNull(TagName,'') as TagName,IsNull(Style,'') as Style,Huid,Type,Pcs,Stock as Weight from Torlarel_Stocksummary Where " & Condition & " And Stock<>0 And Pcs<>0")
            For i As Integer = 0 To dt.Rows.Count - 1
                Actual.Rows.Add()
                With Actual.Rows(i)
                    .Cells(Product.Name).Value = dt.Rows(i)("Name")
                    .Cells(SStyle.Name).Value = dt.Rows(i)("Style")
                    .Cells(Tagno.Name).Value = dt.Rows(i)("TagName")
                    .Cells(SType.Name).Value = dt.Rows(i)("Type")
                    .Cells(SHuid.Name).Value = dt.Rows(i)("Huid")
                    .Cells(SPcs.Name).Value = dt.Rows(i)("Pcs")
                    .Cells(SWeight.Name).Value = dt.Rows(i)("Weight")
                End With
            Next
        Catch ex As Exception
        End Try
        Cal()
        ' Focus moves to the code box so that the next scanner input goes straight in.
        TCode.Focus()
    End Sub

    Private Sub BTN_Add_Click(sender As Object, e As EventArgs) Handles BTN_Add.Click
        ScanItems()
    End Sub

    Private Sub TCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TCode.KeyDown
        ' A scanner that sends Enter after the code takes the same path as the Add button.
        If e.KeyCode = Keys.Enter Then ScanItems()
    End Sub

    ''' <summary>
    ''' A scanned tag that is in Actual Stock and not yet verified moves to Verified Stock; its actual
    ''' row turns green. A code holding "$" is cut to its tag part as the other scan screens do.
    ''' </summary>
    Sub ScanItems()
        Dim Code As String = TCode.Text.Trim
        ' When the code starts with "$", the part after the first "$" is kept; otherwise the part
        ' before it is kept. For example, "$T12" gives "T12" and "T12$X" gives "T12". A lone "$"
        ' becomes empty and stops at the next check.
        If Code.Contains("$") Then
            Try
                If Code.StartsWith("$") Then
                    Code = Code.Split("$")(1)
                Else
                    Code = Code.Split("$")(0)
                End If
            Catch ex As Exception
            End Try
        End If
        If Code = "" Then Exit Sub
        ' A tag that is already verified is cleared silently, so scanning it twice never adds a
        ' second row. Comparisons ignore case, and appending "" turns a Nothing cell value into an
        ' empty string.
        For Each R As DataGridViewRow In Manual.Rows
            If (R.Cells(MTagno.Name).Value & "").ToString.ToUpper = Code.ToUpper Then
                TCode.Text = ""
                TCode.Focus()
                Exit Sub
            End If
        Next
        ' Only the first actual row with a matching tag is moved. Because of the check above, a
        ' later actual row with the same tag can never be moved.
        For Each A As DataGridViewRow In Actual.Rows
            If (A.Cells(Tagno.Name).Value & "").ToString.ToUpper = Code.ToUpper Then
                ' The count is taken before Add, so it is the index of the row about to be added.
                Dim i As Integer = Manual.Rows.Count
                Manual.Rows.Add()
                With Manual.Rows(i)
                    .Cells(MProduct.Name).Value = A.Cells(Product.Name).Value
                    .Cells(MStyle.Name).Value = A.Cells(SStyle.Name).Value
                    .Cells(MTagno.Name).Value = A.Cells(Tagno.Name).Value
                    .Cells(MType.Name).Value = A.Cells(SType.Name).Value
                    .Cells(MHuid.Name).Value = A.Cells(SHuid.Name).Value
                    .Cells(MPcs.Name).Value = A.Cells(SPcs.Name).Value
                    .Cells(MWeight.Name).Value = A.Cells(SWeight.Name).Value
                    ' This text labels the button cell that Manual_CellClick reacts to.
                    .Cells(Del.Name).Value = "Del"
                End With
                A.DefaultCellStyle.BackColor = Color.LightGreen
                TCode.Text = ""
                TCode.Focus()
                Cal()
                Exit Sub
            End If
        Next
        ' An unknown tag shows a message, and its text is left selected so the next scan
        ' overwrites it.
        General_Class.Cus_Msg_Box_Result("Not in Stock", Code & " is not in this stock", False, "", "OK")
        TCode.SelectAll()
    End Sub

    ''' <summary>
    ''' Del on a verified row takes it back out of the tally.
    ''' </summary>
    Private Sub Manual_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Manual.CellClick
        ' Header clicks report an index of -1, so they are ignored here.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If Manual.Columns(e.ColumnIndex).Name <> Del.Name Then Exit Sub
        ' The tag is read before the row is removed. Every actual row with that tag then returns
        ' to the grid's default colour.
        Dim Tag As String = (Manual.Rows(e.RowIndex).Cells(MTagno.Name).Value & "").ToString.ToUpper
        Manual.Rows.RemoveAt(e.RowIndex)
        For Each A As DataGridViewRow In Actual.Rows
            If (A.Cells(Tagno.Name).Value & "").ToString.ToUpper = Tag Then A.DefaultCellStyle.BackColor = Color.Empty
        Next
        Cal()
    End Sub

    ''' <summary>
    ''' Totals: Actual Stock, Verified Stock and what is still pending (actual less verified).
    ''' </summary>
    Sub Cal()
        Try
            ' Val reads the leading number of each cell, so a blank or empty cell adds 0. For
            ' example, three actual rows of 1 piece weighing 2.5, 3.1234 and 4, with the 3.1234
            ' row verified, show actual 3 / 9.623, verified 1 / 3.123 and pending 2 / 6.5.
            Dim AQ, AW, VQ, VW As Decimal
            For Each A As DataGridViewRow In Actual.Rows
                AQ += Val(A.Cells(SPcs.Name).Value & "")
                AW += Val(A.Cells(SWeight.Name).Value & "")
            Next
            For Each M As DataGridViewRow In Manual.Rows
                VQ += Val(M.Cells(MPcs.Name).Value & "")
                VW += Val(M.Cells(MWeight.Name).Value & "")
            Next
            A_Qty.Text = AQ : A_Weight.Text = Math.Round(AW, 3)
            V_Qty.Text = VQ : V_Weight.Text = Math.Round(VW, 3)
            ' Pending weight is computed from the unrounded sums and only then rounded, so it may
            ' differ in the last digit from the difference of the two rounded figures shown. Any
            ' error in this method is swallowed and leaves the previous totals on screen.
            P_Qty.Text = AQ - VQ : P_Weight.Text = Math.Round(AW - VW, 3)
        Catch ex As Exception
        End Try
    End Sub
End Class
