<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pumpreading_2
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LinkLabel47 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel48 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel49 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel50 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LinkLabel51 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel52 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel53 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel54 As System.Windows.Forms.LinkLabel
    Friend WithEvents BackstageViewControl1 As DevExpress.XtraBars.Ribbon.BackstageViewControl
    Friend WithEvents BackstageViewClientControl1 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents GSNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GPumpname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GOpening As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GClosing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GTesting As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GBalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalSales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Billing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Missing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackstageViewClientControl2 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents TankName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClosingDIP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackstageViewClientControl3 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents DGV2 As MyDataGridView
    Friend WithEvents Product As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackstageViewClientControl4 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewItemSeparator1 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents Pump_METER_Register As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents PETROL_TANK_Register As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewItemSeparator5 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents BackstageViewItemSeparator2 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents BackstageViewItemSeparator3 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents BackstageViewItemSeparator4 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
