' Declares the field set of a DevExpress XtraForm: DevExpress label controls, one standard Windows
' Forms label and a grid of type MyDataGridView. Every field is WithEvents, so any Handles clause
' in this class binds to whichever control the field currently holds.
Partial Class frmPurchaseinfo
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub PanelControl17_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub


    ''' <summary>
    ''' Each field stays Nothing until a control is assigned, and touching it earlier throws a
    ''' NullReferenceException.
    ''' </summary>
    Private WithEvents DiscountLB As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This one is a System.Windows.Forms.Label, not a LabelControl, so DevExpress-specific
    ''' properties used on the other labels are unavailable here.
    ''' </summary>
    Private WithEvents EstNetamountLBL As System.Windows.Forms.Label
    Private WithEvents TInvoice As DevExpress.XtraEditors.LabelControl
    Private WithEvents BTNNEw As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Public fields can be reassigned from outside the form, which moves any Handles-bound
    ''' handlers to the new control.
    ''' </summary>
    Public WithEvents TAccount As DevExpress.XtraEditors.LabelControl
    Public WithEvents PGrid As MyDataGridView
    Private WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Private WithEvents F4_Invoicedetails As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LNetvalue As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LTCS As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label40 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label21 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LNetamount As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label46 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label26 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LHMTax As DevExpress.XtraEditors.LabelControl
End Class
