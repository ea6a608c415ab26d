' Declares the form's summary label controls and one grid as fields only, with nothing created
' here, so each stays Nothing until it is assigned elsewhere in the class; WithEvents lets
' handlers bind to their events through Handles clauses.
Partial Class Master_Physicalstock_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' From here the labels run in groups of three, and the third field of each group is Public, so
    ''' only those can be reached from outside the form.
    ''' </summary>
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
    ''' Without a Handles clause this runs only if attached with AddHandler, and its empty body
    ''' leaves painting unchanged.
    ''' </summary>
    Private Sub PanelControl17_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' DiscountLB is a separate field from DiscountLBL above; their names differ by one letter.
    ''' </summary>
    Private WithEvents DiscountLB As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is a WinForms Label rather than a DevExpress LabelControl, so code that sets it uses
    ''' the standard Label members.
    ''' </summary>
    Private WithEvents EstNetamountLBL As System.Windows.Forms.Label
    ''' <summary>
    ''' Public, so other classes can read or fill this grid directly.
    ''' </summary>
    Public WithEvents PGrid As MyDataGridView
    Private WithEvents LGold As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label15 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label16 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LSilver As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
End Class
