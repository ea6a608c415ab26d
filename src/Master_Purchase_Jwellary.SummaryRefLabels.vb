' Declares the label controls for the purchase form's summary and reference area as WithEvents
' fields, so handlers in this class can attach to them with Handles clauses. Being a partial
' class, these fields belong to the same form as its other parts. They are only declared here and
' hold Nothing until an instance is assigned to each.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid

Partial Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Public fields like this one can be read and changed from outside the form, while the Private
    ''' ones can be reached only from within this class, so changing a field's access can break
    ''' callers.
    ''' </summary>
    Public WithEvents Label21 As DevExpress.XtraEditors.LabelControl
    Private WithEvents CashDiscounttxt As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label32 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LNetamount As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label46 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label26 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LTax As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label7 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LTaxable As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Private WithEvents DiscountLBL As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LNETWeight As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The body is empty, so running this handler leaves painting to the default behaviour of the
    ''' control.
    ''' </summary>
    Private Sub PanelControl17_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' From here the fields mix System.Windows.Forms.Label with DevExpress LabelControl. These are
    ''' separate classes, so code that sets them must use the members of each field's own type.
    ''' </summary>
    Private WithEvents DiscountLB As DevExpress.XtraEditors.LabelControl
    Private WithEvents EstNetamountLBL As System.Windows.Forms.Label
    Private WithEvents TMessage As System.Windows.Forms.Label
    Private WithEvents F6_Message As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Private WithEvents CommodityCode As System.Windows.Forms.Label
    Private WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Private WithEvents EstLInvoiceamount As System.Windows.Forms.Label
    Private WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Private WithEvents RefDate As System.Windows.Forms.Label
    Private WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Private WithEvents RefVNO As System.Windows.Forms.Label
    ''' <summary>
    ''' Reassigning a WithEvents field moves any Handles-bound handlers from the old control to the
    ''' new one.
    ''' </summary>
    Private WithEvents F4_Invoicedetails As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LBalance As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label64 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label67 As DevExpress.XtraEditors.LabelControl
End Class
