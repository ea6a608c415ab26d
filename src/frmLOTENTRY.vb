' Lot entry form. On load it sets today's date, picks the first item in each empty drop-down,
' fills the product-name list and both purity lists from master tables for the selected metal
' type, and, for a new entry, proposes a lot number. Pressing Enter in the listed weight and
' charge fields moves focus along the tab order. Editing the diamond weight recomputes the net
' weight from the gross, stone and diamond weights, converting carats to grams.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLOTENTRY
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Zero marks a new entry, and only then does Load fill in a lot number; any other value leaves
    ''' LotNo untouched by Load.
    ''' </summary>
    Public ID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base class dispose even if disposing the component container
        ' throws.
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

    Friend WithEvents StWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StPcs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Location As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GrsWeight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TagNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Pcs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EntryType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Designer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CostCenter As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LotNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Touch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Purity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Itemtype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BillNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Itemname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Itemcategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Purchasevalue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TagPrint As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents OrderNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents VAType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PWastagesRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PPurity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PTouch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LPricetype As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TWeightrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Today's date, the first entry type, the product names and purities for the chosen metal, and
    ''' the next lot number.
    ''' </summary>
    Private Sub frmLOTENTRY_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TDate.EditValue = Now.Date
        ' Each combo gets its first item only when nothing is chosen yet and its list is not
        ' empty, so a selection made before Load is kept.
        If EntryType.SelectedIndex < 0 And EntryType.Properties.Items.Count <> 0 Then EntryType.SelectedIndex = 0
        ' Itemtype has to be chosen here, before the queries below, because they filter by its
        ' text.
        If Itemtype.SelectedIndex < 0 And Itemtype.Properties.Items.Count <> 0 Then Itemtype.SelectedIndex = 0
        If DdUnit.SelectedIndex < 0 And DdUnit.Properties.Items.Count <> 0 Then DdUnit.SelectedIndex = 0
        If StUnit.SelectedIndex < 0 And StUnit.Properties.Items.Count <> 0 Then StUnit.SelectedIndex = 0
        ' Any exception in the loading steps below is swallowed with no message, so a failure
        ' leaves the later lists empty and the lot number unset.
        Try
            ' The list is cleared first so that reloading does not duplicate names.
            Itemname.Properties.Items.Clear()
            ' Doubling each apostrophe keeps a type name that contains a quote inside the SQL
            ' string literal. The query returns the names in alphabetical order.
            Dim dt As DataTable = General_Class.Get_Datatable("Select Name from Master_Product Where Type='" & Itemtype.Text.Replace("'", "''") & "' Order By Name")
            For i As Integer = 0 To dt.Rows.Count - 1
                Itemname.Properties.Items.Add(dt.Rows(i)(0))
            Next
            Purity.Properties.Items.Clear()
            PPurity.Properties.Items.Clear()
            ' Purities are ordered by Value descending, so the highest comes first. The same names
            ' go into both Purity and PPurity, which keeps the two lists identical.
            dt = General_Class.Get_Datatable("Select Name From Master_Group Where Category ='Purity' and Type='" & Itemtype.Text.Replace("'", "''") & "' Order by Value Desc")
            For i As Integer = 0 To dt.Rows.Count - 1
                Purity.Properties.Items.Add(dt.Rows(i)(0))
                PPurity.Properties.Items.Add(dt.Rows(i)(0))
            Next
            ' The next number is the row count plus one. For example, with 41 lots saved, LotNo
            ' shows 42. The integer is converted to text on assignment.
            If ID = 0 Then LotNo.Text = General_Class.SingleInteger("Select Count(*) from Master_LotEntry", False) + 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmLOTENTRY_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown runs after Load has filled the controls and the form is visible, so the focus
        ' request takes effect.
        EntryType.Focus()
    End Sub

    ''' <summary>
    ''' Enter moves on to the next field in tab order.
    ''' </summary>
    Private Sub DdPcs_KeyDown(sender As Object, e As KeyEventArgs) Handles DdPcs.KeyDown, DdUnit.KeyDown, DdWT.KeyDown, StUnit.KeyDown, Netweight.KeyDown, WastagesRate.KeyDown, MakingCharge.KeyDown, OtherCharges.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The arguments mean: move forward, use tab-stop controls only, include nested
            ' containers, and wrap from the last control back to the first.
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
            ' Marking the key handled stops the Enter from reaching the editor itself.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Net weight is the gross weight less the stones and diamonds; carats are turned into grams at
    ''' five carats to the gram.
    ''' </summary>
    Private Sub DdWT_TextChanged(sender As Object, e As EventArgs) Handles DdWT.TextChanged
        ' Val reads the leading number and yields 0 for blank or non-numeric text, so an empty
        ' field counts as zero weight.
        Dim Diamond As Decimal = Val(DdWT.Text)
        Dim Stone As Decimal = Val(StWt.Text)
        ' ToUpper makes the unit check case-insensitive. Any unit other than carat is taken as
        ' grams.
        If DdUnit.Text.ToUpper = "CARAT" Then Diamond = Diamond / 5
        If StUnit.Text.ToUpper = "CARAT" Then Stone = Stone / 5
        ' Example: a gross of 10, stones of 1 gram and diamonds of 2.5 carats (0.5 g) give 10 - 1
        ' - 0.5 = 8.5. The result is rounded to three decimals, and it can go negative if the
        ' deductions exceed the gross.
        Netweight.Text = Math.Round(Val(GrsWeight.Text) - Stone - Diamond, 3)
    End Sub
End Class
