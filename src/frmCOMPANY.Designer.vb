<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCOMPANY
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Panel11 = New DevExpress.XtraEditors.PanelControl()
        Me.LPRODUCT = New DevExpress.XtraEditors.LabelControl()
        Me.IDTxt = New DevExpress.XtraEditors.LabelControl()
        Me.BTN_RemoveImage = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.Change = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BTN_COMPANY = New DevExpress.XtraEditors.SimpleButton()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label11 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.Messagetxt = New SelnoNix.Memotamiltxt()
        Me.Label10 = New DevExpress.XtraEditors.LabelControl()
        Me.Label13 = New DevExpress.XtraEditors.LabelControl()
        Me.Label9 = New DevExpress.XtraEditors.LabelControl()
        Me.Label7 = New DevExpress.XtraEditors.LabelControl()
        Me.Label6 = New DevExpress.XtraEditors.LabelControl()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label8 = New DevExpress.XtraEditors.LabelControl()
        Me.Label25 = New DevExpress.XtraEditors.LabelControl()
        Me.Label19 = New DevExpress.XtraEditors.LabelControl()
        Me.Label20 = New DevExpress.XtraEditors.LabelControl()
        Me.EMailTxt = New DevExpress.XtraEditors.TextEdit()
        Me.PinTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Mobile2Txt = New DevExpress.XtraEditors.TextEdit()
        Me.Mobile1Txt = New DevExpress.XtraEditors.TextEdit()
        Me.RegisterTxt = New DevExpress.XtraEditors.TextEdit()
        Me.TinTxt = New DevExpress.XtraEditors.TextEdit()
        Me.CityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Address2Txt = New DevExpress.XtraEditors.TextEdit()
        Me.Address1Txt = New DevExpress.XtraEditors.TextEdit()
        Me.NameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.ShortNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.WebsiteTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Startdate = New System.Windows.Forms.DateTimePicker()
        Me.Enddate = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New DevExpress.XtraEditors.LabelControl()
        Me.Prefixtxt = New DevExpress.XtraEditors.TextEdit()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TabNavigationPage3 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TImage = New System.Windows.Forms.PictureBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Panel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TabPane1, System.Windows.Forms.Control).SuspendLayout()
        CType(Me.TabNavigationPage1, System.Windows.Forms.Control).SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Messagetxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMailTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PinTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mobile2Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mobile1Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegisterTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TinTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Address2Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Address1Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebsiteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prefixtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabNavigationPage2, System.Windows.Forms.Control).SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabNavigationPage3, System.Windows.Forms.Control).SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel11
        '
        Me.Panel11.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel11.Appearance.Options.UseBackColor = True
        Me.Panel11.Controls.Add(Me.LPRODUCT)
        Me.Panel11.Controls.Add(Me.IDTxt)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(2, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(612, 34)
        Me.Panel11.TabIndex = 11
        '
        'LPRODUCT
        '
        Me.LPRODUCT.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LPRODUCT.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPRODUCT.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LPRODUCT.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LPRODUCT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPRODUCT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LPRODUCT.Location = New System.Drawing.Point(125, 2)
        Me.LPRODUCT.Name = "LPRODUCT"
        Me.LPRODUCT.Size = New System.Drawing.Size(485, 30)
        Me.LPRODUCT.TabIndex = 9
        Me.LPRODUCT.Text = "COMPANY"
        '
        'IDTxt
        '
        Me.IDTxt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.IDTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDTxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IDTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IDTxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.IDTxt.Location = New System.Drawing.Point(2, 2)
        Me.IDTxt.Name = "IDTxt"
        Me.IDTxt.Size = New System.Drawing.Size(123, 30)
        Me.IDTxt.TabIndex = 4
        Me.IDTxt.Text = "ID"
        '
        'BTN_RemoveImage
        '
        Me.BTN_RemoveImage.Name = "BTN_RemoveImage"
        Me.BTN_RemoveImage.Size = New System.Drawing.Size(153, 22)
        Me.BTN_RemoveImage.Text = "Remove Image"
        '
        'BTNDelete
        '
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(107, 22)
        Me.BTNDelete.Text = "Delete"
        '
        'Change
        '
        Me.Change.Name = "Change"
        Me.Change.Size = New System.Drawing.Size(115, 22)
        Me.Change.Text = "Change"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BTN_COMPANY)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 589)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(612, 36)
        Me.PanelControl1.TabIndex = 42
        '
        'BTN_COMPANY
        '
        Me.BTN_COMPANY.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_COMPANY.Location = New System.Drawing.Point(450, 2)
        Me.BTN_COMPANY.Name = "BTN_COMPANY"
        Me.BTN_COMPANY.Size = New System.Drawing.Size(160, 32)
        Me.BTN_COMPANY.TabIndex = 41
        Me.BTN_COMPANY.Text = "NEW COMPANY"
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage3)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(2, 36)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2, Me.TabNavigationPage3})
        Me.TabPane1.RegularSize = New System.Drawing.Size(612, 553)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.SelectedPageIndex = 0
        Me.TabPane1.Size = New System.Drawing.Size(612, 553)
        Me.TabPane1.TabIndex = 43
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "Company Info"
        Me.TabNavigationPage1.Controls.Add(Me.TableLayoutPanel4)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(594, 508)
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.9596!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 79.0404!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label11, 0, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel2, 1, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.Label10, 0, 14)
        Me.TableLayoutPanel4.Controls.Add(Me.Label13, 0, 13)
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 0, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 0, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label8, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label25, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label19, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label20, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.EMailTxt, 1, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.PinTxt, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Mobile2Txt, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Mobile1Txt, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.RegisterTxt, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.TinTxt, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.CityTxt, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Address2Txt, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Address1Txt, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.NameTxt, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ShortNameTxt, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.WebsiteTxt, 1, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Startdate, 1, 12)
        Me.TableLayoutPanel4.Controls.Add(Me.Enddate, 1, 13)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12, 0, 12)
        Me.TableLayoutPanel4.Controls.Add(Me.Prefixtxt, 1, 14)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 16
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667225!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.667226!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.664558!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.664558!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.664176!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(594, 508)
        Me.TableLayoutPanel4.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(3, 453)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 52)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Message"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Messagetxt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(127, 453)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(464, 52)
        Me.Panel2.TabIndex = 35
        '
        'Messagetxt
        '
        Me.Messagetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Messagetxt.Location = New System.Drawing.Point(2, 2)
        Me.Messagetxt.Name = "Messagetxt"
        Me.Messagetxt.Size = New System.Drawing.Size(460, 20)
        Me.Messagetxt.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(3, 423)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 24)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Prefix"
        '
        'Label13
        '
        Me.Label13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(3, 393)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 24)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "End"
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(3, 333)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 24)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Website"
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(3, 303)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 24)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "EMail"
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(3, 273)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Pin"
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 243)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Mobile II"
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 213)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Mobile I"
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "GSTIN"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tin"
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(3, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 24)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Address II"
        '
        'Label25
        '
        Me.Label25.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(3, 63)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(118, 24)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Address I"
        '
        'Label19
        '
        Me.Label19.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(3, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 24)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Database Name"
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(3, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(118, 24)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Name"
        '
        'EMailTxt
        '
        Me.EMailTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EMailTxt.Location = New System.Drawing.Point(127, 303)
        Me.EMailTxt.Name = "EMailTxt"
        Me.EMailTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.EMailTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.EMailTxt.Properties.Appearance.Options.UseBackColor = True
        Me.EMailTxt.Properties.Appearance.Options.UseFont = True
        Me.EMailTxt.Size = New System.Drawing.Size(464, 24)
        Me.EMailTxt.TabIndex = 2
        '
        'PinTxt
        '
        Me.PinTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PinTxt.Location = New System.Drawing.Point(127, 273)
        Me.PinTxt.Name = "PinTxt"
        Me.PinTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.PinTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.PinTxt.Properties.Appearance.Options.UseBackColor = True
        Me.PinTxt.Properties.Appearance.Options.UseFont = True
        Me.PinTxt.Size = New System.Drawing.Size(464, 24)
        Me.PinTxt.TabIndex = 2
        '
        'Mobile2Txt
        '
        Me.Mobile2Txt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mobile2Txt.Location = New System.Drawing.Point(127, 243)
        Me.Mobile2Txt.Name = "Mobile2Txt"
        Me.Mobile2Txt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Mobile2Txt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Mobile2Txt.Properties.Appearance.Options.UseBackColor = True
        Me.Mobile2Txt.Properties.Appearance.Options.UseFont = True
        Me.Mobile2Txt.Size = New System.Drawing.Size(464, 24)
        Me.Mobile2Txt.TabIndex = 2
        '
        'Mobile1Txt
        '
        Me.Mobile1Txt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mobile1Txt.Location = New System.Drawing.Point(127, 213)
        Me.Mobile1Txt.Name = "Mobile1Txt"
        Me.Mobile1Txt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Mobile1Txt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Mobile1Txt.Properties.Appearance.Options.UseBackColor = True
        Me.Mobile1Txt.Properties.Appearance.Options.UseFont = True
        Me.Mobile1Txt.Size = New System.Drawing.Size(464, 24)
        Me.Mobile1Txt.TabIndex = 2
        '
        'RegisterTxt
        '
        Me.RegisterTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RegisterTxt.Location = New System.Drawing.Point(127, 183)
        Me.RegisterTxt.Name = "RegisterTxt"
        Me.RegisterTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.RegisterTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.RegisterTxt.Properties.Appearance.Options.UseBackColor = True
        Me.RegisterTxt.Properties.Appearance.Options.UseFont = True
        Me.RegisterTxt.Size = New System.Drawing.Size(464, 24)
        Me.RegisterTxt.TabIndex = 2
        '
        'TinTxt
        '
        Me.TinTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TinTxt.Location = New System.Drawing.Point(127, 153)
        Me.TinTxt.Name = "TinTxt"
        Me.TinTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.TinTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TinTxt.Properties.Appearance.Options.UseBackColor = True
        Me.TinTxt.Properties.Appearance.Options.UseFont = True
        Me.TinTxt.Size = New System.Drawing.Size(464, 24)
        Me.TinTxt.TabIndex = 2
        '
        'CityTxt
        '
        Me.CityTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CityTxt.Location = New System.Drawing.Point(127, 123)
        Me.CityTxt.Name = "CityTxt"
        Me.CityTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.CityTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.CityTxt.Properties.Appearance.Options.UseBackColor = True
        Me.CityTxt.Properties.Appearance.Options.UseFont = True
        Me.CityTxt.Size = New System.Drawing.Size(464, 24)
        Me.CityTxt.TabIndex = 2
        '
        'Address2Txt
        '
        Me.Address2Txt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Address2Txt.Location = New System.Drawing.Point(127, 93)
        Me.Address2Txt.Name = "Address2Txt"
        Me.Address2Txt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Address2Txt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Address2Txt.Properties.Appearance.Options.UseBackColor = True
        Me.Address2Txt.Properties.Appearance.Options.UseFont = True
        Me.Address2Txt.Size = New System.Drawing.Size(464, 24)
        Me.Address2Txt.TabIndex = 2
        '
        'Address1Txt
        '
        Me.Address1Txt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Address1Txt.Location = New System.Drawing.Point(127, 63)
        Me.Address1Txt.Name = "Address1Txt"
        Me.Address1Txt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Address1Txt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Address1Txt.Properties.Appearance.Options.UseBackColor = True
        Me.Address1Txt.Properties.Appearance.Options.UseFont = True
        Me.Address1Txt.Size = New System.Drawing.Size(464, 24)
        Me.Address1Txt.TabIndex = 14
        '
        'NameTxt
        '
        Me.NameTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTxt.Location = New System.Drawing.Point(127, 3)
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.NameTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.NameTxt.Properties.Appearance.Options.UseBackColor = True
        Me.NameTxt.Properties.Appearance.Options.UseFont = True
        Me.NameTxt.Properties.ReadOnly = True
        Me.NameTxt.Size = New System.Drawing.Size(464, 24)
        Me.NameTxt.TabIndex = 2
        '
        'ShortNameTxt
        '
        Me.ShortNameTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShortNameTxt.Location = New System.Drawing.Point(127, 33)
        Me.ShortNameTxt.Name = "ShortNameTxt"
        Me.ShortNameTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.ShortNameTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ShortNameTxt.Properties.Appearance.Options.UseBackColor = True
        Me.ShortNameTxt.Properties.Appearance.Options.UseFont = True
        Me.ShortNameTxt.Size = New System.Drawing.Size(464, 24)
        Me.ShortNameTxt.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "City"
        '
        'WebsiteTxt
        '
        Me.WebsiteTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebsiteTxt.Location = New System.Drawing.Point(127, 333)
        Me.WebsiteTxt.Name = "WebsiteTxt"
        Me.WebsiteTxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.WebsiteTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.WebsiteTxt.Properties.Appearance.Options.UseBackColor = True
        Me.WebsiteTxt.Properties.Appearance.Options.UseFont = True
        Me.WebsiteTxt.Size = New System.Drawing.Size(464, 24)
        Me.WebsiteTxt.TabIndex = 2
        '
        'Startdate
        '
        Me.Startdate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.Startdate.CustomFormat = "dddd dd MMMM yyyy"
        Me.Startdate.Enabled = False
        Me.Startdate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Startdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Startdate.Location = New System.Drawing.Point(127, 363)
        Me.Startdate.Name = "Startdate"
        Me.Startdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Startdate.Size = New System.Drawing.Size(464, 26)
        Me.Startdate.TabIndex = 16
        '
        'Enddate
        '
        Me.Enddate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.Enddate.CustomFormat = "dddd dd MMMM yyyy"
        Me.Enddate.Enabled = False
        Me.Enddate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Enddate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Enddate.Location = New System.Drawing.Point(127, 393)
        Me.Enddate.Name = "Enddate"
        Me.Enddate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Enddate.Size = New System.Drawing.Size(464, 26)
        Me.Enddate.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(3, 363)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 24)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Start"
        '
        'Prefixtxt
        '
        Me.Prefixtxt.Location = New System.Drawing.Point(127, 423)
        Me.Prefixtxt.Name = "Prefixtxt"
        Me.Prefixtxt.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.Prefixtxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Prefixtxt.Properties.Appearance.Options.UseBackColor = True
        Me.Prefixtxt.Properties.Appearance.Options.UseFont = True
        Me.Prefixtxt.Size = New System.Drawing.Size(464, 24)
        Me.Prefixtxt.TabIndex = 20
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "Others Info"
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl3)
        Me.TabNavigationPage2.Controls.Add(Me.TextEdit1)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(594, 508)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(594, 508)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Name"
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit1.Location = New System.Drawing.Point(0, 0)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(594, 24)
        Me.TextEdit1.TabIndex = 4
        '
        'TabNavigationPage3
        '
        Me.TabNavigationPage3.Caption = "Logo Info"
        Me.TabNavigationPage3.Controls.Add(Me.PictureBox1)
        Me.TabNavigationPage3.Controls.Add(Me.LabelControl2)
        Me.TabNavigationPage3.Controls.Add(Me.TImage)
        Me.TabNavigationPage3.Controls.Add(Me.LabelControl1)
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.Size = New System.Drawing.Size(594, 508)
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources._new1
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(197, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(259, 160)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 53
        Me.PictureBox1.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(254, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 32)
        Me.LabelControl2.TabIndex = 52
        Me.LabelControl2.Text = "Bill Header"
        '
        'TImage
        '
        Me.TImage.BackColor = System.Drawing.Color.Transparent
        Me.TImage.Image = My.Resources.Resources._new1
        Me.TImage.InitialImage = Nothing
        Me.TImage.Location = New System.Drawing.Point(12, 45)
        Me.TImage.Name = "TImage"
        Me.TImage.Size = New System.Drawing.Size(163, 157)
        Me.TImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TImage.TabIndex = 51
        Me.TImage.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(39, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 30)
        Me.LabelControl1.TabIndex = 50
        Me.LabelControl1.Text = "Logo"
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "USERNAME"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "ACCOUNT"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "TYPE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "USERTYPE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "STATUS"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.HeaderText = "DATA"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 95
        '
        'frmCOMPANY
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 627)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel11)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCOMPANY"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.Panel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.Windows.Forms.Control).ResumeLayout(False)
        CType(Me.TabNavigationPage1, System.Windows.Forms.Control).ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Messagetxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMailTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PinTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mobile2Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mobile1Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegisterTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TinTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Address2Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Address1Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebsiteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prefixtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabNavigationPage2, System.Windows.Forms.Control).ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabNavigationPage3, System.Windows.Forms.Control).ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents IDTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTN_RemoveImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Change As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LPRODUCT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_COMPANY As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EMailTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PinTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Mobile2Txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Mobile1Txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RegisterTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TinTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CityTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Address2Txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Address1Txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ShortNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WebsiteTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Startdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Enddate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Prefixtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TabNavigationPage3 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TImage As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Messagetxt As SelnoNix.Memotamiltxt
End Class
