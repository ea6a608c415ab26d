' Declares the controls of a DevExpress form: label controls with their layout items, the columns
' of a Windows Forms data grid (text columns plus two button columns), and two menu items. All are
' declared WithEvents so event handlers can attach to them through Handles clauses. The
' constructor creates them through InitializeComponent, and Dispose releases the designer's
' component container before the base form cleans up. Four private fields at the end hold per-form
' state with starting defaults.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Master_Ledgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls, because every WithEvents
    ''' field stays Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container can be Nothing when no non-visual components exist, so the check
        ' avoids a null call. A call with disposing set to False skips this managed cleanup.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, so the form's window and child controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PureMeltPay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LMeltGold As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LMeltSilver As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LSilver As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LGold As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BTNSEARCHBILL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BTNCHANGEDATE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents pRINT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' BTNPrint and Edit are button columns whose cells act as clickable buttons in each row, while
    ''' the columns declared around them hold text.
    ''' </summary>
    Friend WithEvents BTNPrint As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents VNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Product As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrossWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Purity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gold As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Silver As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeltGold As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeltSilver As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ChangeDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Field initializers run before the constructor body, so these defaults are already in place
    ''' when InitializeComponent executes.
    ''' </summary>
    Dim condi As String = ""
    Dim Companywise As Integer = 0
    Dim cprefix As String = ""
    ''' <summary>
    ''' The number 0 is converted to a String here, so BUSINESSTYPE starts as the text "0" rather
    ''' than an empty string.
    ''' </summary>
    Dim BUSINESSTYPE As String = 0
End Class
