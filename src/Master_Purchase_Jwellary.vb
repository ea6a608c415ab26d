' Declares the controls and per-form state of a DevExpress XtraForm whose Designer-generated
' partial class lays out panels, labels, layout items, context-menu entries and grid columns.
' Every control is a Friend WithEvents field, so other code in the same assembly can reach it and
' methods can bind its events with Handles clauses. The trailing fields hold form state: Public
' ones can be read and set by any code holding the form, and Dim ones stay private to it.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.IO.Ports
Imports Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Plain Windows Forms panels; each field stays Nothing until something assigns a Panel to it.
    ''' </summary>
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    ''' <summary>
    ''' LayoutControlItem fields are DevExpress layout cells, while the LabelControl fields are text
    ''' labels.
    ''' </summary>
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Salestype As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Menu entries are ToolStripMenuItem fields, and the separators are separate
    ''' ToolStripSeparator fields.
    ''' </summary>
    Friend WithEvents BTNBarcodePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_SinglelineBarcode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMSDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditBatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditProduct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTN_Newinvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This column uses the SelnoNix.NoEnterColumn type, unlike the DataGridViewTextBoxColumn
    ''' fields that follow, whose cells hold text.
    ''' </summary>
    Friend WithEvents Salesman As SelnoNix.NoEnterColumn
    Friend WithEvents BColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BStyle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BPattern As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BComment1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Shortname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' In a class, Dim declares a Private field, so KeyValue is visible only inside this form.
    ''' </summary>
    Dim KeyValue As String
    ''' <summary>
    ''' Public fields: any code with a reference to the form can read and overwrite CurrentGrid and
    ''' TABLE.
    ''' </summary>
    Public CurrentGrid As String
    Public TABLE As String
    ''' <summary>
    ''' Numeric Double field that starts at 0.
    ''' </summary>
    Dim HTAX As Double


    ''' <summary>
    ''' Until assigned, these start at Date.MinValue, 0 and False.
    ''' </summary>
    Dim DateValue As Date
    Dim BeforeDelete As Integer
    Dim FRMCLOSED As Boolean
End Class
