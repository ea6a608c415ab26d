Partial Class frmChitGift
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl27 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LExcess = New DevExpress.XtraEditors.LabelControl()
        Me.CGiftValue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LVoucher = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.LValue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LQty = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LParticular = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.LGift = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LStock = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.TBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.GV = New SelnoNix.MyDataGridView()
        Me.VDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Particular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.LTerm = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.IssuedValue = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl26 = New DevExpress.XtraEditors.PanelControl()
        Me.LGiftno = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LGiftValue = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.LCreditGold = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LPaid = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.LChitCategory = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LSchemeValue = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl25 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LPaidDues = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LDues = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl24 = New DevExpress.XtraEditors.PanelControl()
        Me.LDueAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LBalanceDues = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.LChitID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LChitGroup = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LPhone = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LAddress = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LAccount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.LDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.LVNo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GOLDRATE = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNPrint = New DevExpress.XtraEditors.LabelControl()
        Me.BTNSave = New DevExpress.XtraEditors.LabelControl()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl27.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.CGiftValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LVoucher.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.LValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LParticular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.TBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl26.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl23.SuspendLayout()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl25.SuspendLayout()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl24.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.PanelControl4)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Controls.Add(Me.PanelControl13)
        Me.PanelControl2.Controls.Add(Me.PanelControl12)
        Me.PanelControl2.Controls.Add(Me.PanelControl11)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(728, 555)
        Me.PanelControl2.TabIndex = 143
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.PanelControl27)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 392)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(720, 122)
        Me.GroupControl3.TabIndex = 170
        Me.GroupControl3.Text = "Chit Product"
        '
        'PanelControl27
        '
        Me.PanelControl27.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl27.Controls.Add(Me.PanelControl18)
        Me.PanelControl27.Controls.Add(Me.PanelControl21)
        Me.PanelControl27.Controls.Add(Me.PanelControl22)
        Me.PanelControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl27.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl27.Name = "PanelControl27"
        Me.PanelControl27.Size = New System.Drawing.Size(716, 100)
        Me.PanelControl27.TabIndex = 156
        '
        'PanelControl18
        '
        Me.PanelControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl18.Controls.Add(Me.LabelControl20)
        Me.PanelControl18.Controls.Add(Me.LExcess)
        Me.PanelControl18.Controls.Add(Me.CGiftValue)
        Me.PanelControl18.Controls.Add(Me.LabelControl30)
        Me.PanelControl18.Controls.Add(Me.LVoucher)
        Me.PanelControl18.Controls.Add(Me.LabelControl29)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(0, 67)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(716, 33)
        Me.PanelControl18.TabIndex = 167
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl20.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl20.Location = New System.Drawing.Point(206, 0)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(67, 33)
        Me.LabelControl20.TabIndex = 97
        Me.LabelControl20.Text = "Excess:"
        '
        'LExcess
        '
        Me.LExcess.Appearance.BackColor = System.Drawing.Color.White
        Me.LExcess.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LExcess.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LExcess.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LExcess.Dock = System.Windows.Forms.DockStyle.Right
        Me.LExcess.Location = New System.Drawing.Point(273, 0)
        Me.LExcess.Name = "LExcess"
        Me.LExcess.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LExcess.Size = New System.Drawing.Size(121, 33)
        Me.LExcess.TabIndex = 96
        Me.LExcess.Text = "0.00"
        '
        'CGiftValue
        '
        Me.CGiftValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.CGiftValue.Location = New System.Drawing.Point(77, 0)
        Me.CGiftValue.Name = "CGiftValue"
        Me.CGiftValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CGiftValue.Properties.Appearance.Options.UseFont = True
        Me.CGiftValue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.CGiftValue.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.CGiftValue.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CGiftValue.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.CGiftValue.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CGiftValue.Size = New System.Drawing.Size(129, 30)
        Me.CGiftValue.TabIndex = 95
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl30.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl30.Location = New System.Drawing.Point(394, 0)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(97, 33)
        Me.LabelControl30.TabIndex = 10
        Me.LabelControl30.Text = "Payment Mode:"
        '
        'LVoucher
        '
        Me.LVoucher.Dock = System.Windows.Forms.DockStyle.Right
        Me.LVoucher.EditValue = "CASH"
        Me.LVoucher.Location = New System.Drawing.Point(491, 0)
        Me.LVoucher.Name = "LVoucher"
        Me.LVoucher.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVoucher.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LVoucher.Properties.Appearance.Options.UseFont = True
        Me.LVoucher.Properties.Appearance.Options.UseForeColor = True
        Me.LVoucher.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LVoucher.Properties.Items.AddRange(New Object() {"CASH"})
        Me.LVoucher.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.LVoucher.Size = New System.Drawing.Size(225, 32)
        Me.LVoucher.TabIndex = 9
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl29.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl29.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(77, 33)
        Me.LabelControl29.TabIndex = 6
        Me.LabelControl29.Text = "Gift Value:"
        '
        'PanelControl21
        '
        Me.PanelControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl21.Controls.Add(Me.LValue)
        Me.PanelControl21.Controls.Add(Me.LabelControl27)
        Me.PanelControl21.Controls.Add(Me.LQty)
        Me.PanelControl21.Controls.Add(Me.LabelControl16)
        Me.PanelControl21.Controls.Add(Me.LParticular)
        Me.PanelControl21.Controls.Add(Me.LabelControl18)
        Me.PanelControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl21.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(716, 34)
        Me.PanelControl21.TabIndex = 166
        '
        'LValue
        '
        Me.LValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LValue.Location = New System.Drawing.Point(536, 0)
        Me.LValue.Name = "LValue"
        Me.LValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LValue.Properties.Appearance.Options.UseFont = True
        Me.LValue.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.LValue.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.LValue.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LValue.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LValue.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LValue.Size = New System.Drawing.Size(180, 30)
        Me.LValue.TabIndex = 174
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl27.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl27.Location = New System.Drawing.Point(491, 0)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(45, 34)
        Me.LabelControl27.TabIndex = 173
        Me.LabelControl27.Text = "Value:"
        '
        'LQty
        '
        Me.LQty.Dock = System.Windows.Forms.DockStyle.Left
        Me.LQty.Location = New System.Drawing.Point(417, 0)
        Me.LQty.Name = "LQty"
        Me.LQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LQty.Properties.Appearance.Options.UseFont = True
        Me.LQty.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.LQty.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.LQty.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LQty.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LQty.Size = New System.Drawing.Size(74, 30)
        Me.LQty.TabIndex = 170
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl16.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl16.Location = New System.Drawing.Point(342, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(75, 34)
        Me.LabelControl16.TabIndex = 169
        Me.LabelControl16.Text = "Gift Count:"
        '
        'LParticular
        '
        Me.LParticular.Dock = System.Windows.Forms.DockStyle.Left
        Me.LParticular.Location = New System.Drawing.Point(77, 0)
        Me.LParticular.Name = "LParticular"
        Me.LParticular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LParticular.Properties.Appearance.Options.UseFont = True
        Me.LParticular.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.LParticular.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.LParticular.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LParticular.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.LParticular.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LParticular.Size = New System.Drawing.Size(265, 30)
        Me.LParticular.TabIndex = 94
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(77, 34)
        Me.LabelControl18.TabIndex = 4
        Me.LabelControl18.Text = "Particular:"
        '
        'PanelControl22
        '
        Me.PanelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl22.Controls.Add(Me.LGift)
        Me.PanelControl22.Controls.Add(Me.LabelControl24)
        Me.PanelControl22.Controls.Add(Me.LStock)
        Me.PanelControl22.Controls.Add(Me.LabelControl25)
        Me.PanelControl22.Controls.Add(Me.LWeight)
        Me.PanelControl22.Controls.Add(Me.LabelControl21)
        Me.PanelControl22.Controls.Add(Me.TBarcode)
        Me.PanelControl22.Controls.Add(Me.LabelControl22)
        Me.PanelControl22.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl22.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(716, 33)
        Me.PanelControl22.TabIndex = 165
        '
        'LGift
        '
        Me.LGift.Appearance.BackColor = System.Drawing.Color.White
        Me.LGift.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGift.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LGift.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LGift.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LGift.Location = New System.Drawing.Point(389, 0)
        Me.LGift.Name = "LGift"
        Me.LGift.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LGift.Size = New System.Drawing.Size(113, 33)
        Me.LGift.TabIndex = 170
        Me.LGift.Text = "0.00"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl24.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl24.Location = New System.Drawing.Point(502, 0)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(30, 33)
        Me.LabelControl24.TabIndex = 169
        Me.LabelControl24.Text = "PCS:"
        '
        'LStock
        '
        Me.LStock.Appearance.BackColor = System.Drawing.Color.White
        Me.LStock.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStock.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LStock.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStock.Dock = System.Windows.Forms.DockStyle.Right
        Me.LStock.Location = New System.Drawing.Point(532, 0)
        Me.LStock.Name = "LStock"
        Me.LStock.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LStock.Size = New System.Drawing.Size(52, 33)
        Me.LStock.TabIndex = 168
        Me.LStock.Text = "0.00"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl25.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl25.Location = New System.Drawing.Point(584, 0)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(34, 33)
        Me.LabelControl25.TabIndex = 167
        Me.LabelControl25.Text = "Wt:"
        '
        'LWeight
        '
        Me.LWeight.Appearance.BackColor = System.Drawing.Color.White
        Me.LWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWeight.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Right
        Me.LWeight.Location = New System.Drawing.Point(618, 0)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LWeight.Size = New System.Drawing.Size(98, 33)
        Me.LWeight.TabIndex = 166
        Me.LWeight.Text = "0.00"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl21.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl21.Location = New System.Drawing.Point(342, 0)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(47, 33)
        Me.LabelControl21.TabIndex = 159
        Me.LabelControl21.Text = "Gift No:"
        '
        'TBarcode
        '
        Me.TBarcode.Dock = System.Windows.Forms.DockStyle.Left
        Me.TBarcode.Location = New System.Drawing.Point(77, 0)
        Me.TBarcode.Name = "TBarcode"
        Me.TBarcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBarcode.Properties.Appearance.Options.UseFont = True
        Me.TBarcode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TBarcode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TBarcode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TBarcode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TBarcode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBarcode.Size = New System.Drawing.Size(265, 30)
        Me.TBarcode.TabIndex = 93
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl22.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl22.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(77, 33)
        Me.LabelControl22.TabIndex = 4
        Me.LabelControl22.Text = "Gift Tag:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.PanelControl15)
        Me.GroupControl2.Location = New System.Drawing.Point(387, 167)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(334, 219)
        Me.GroupControl2.TabIndex = 169
        Me.GroupControl2.Text = "Chit Gift"
        '
        'PanelControl15
        '
        Me.PanelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl15.Controls.Add(Me.GV)
        Me.PanelControl15.Controls.Add(Me.PanelControl19)
        Me.PanelControl15.Controls.Add(Me.PanelControl26)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl15.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(330, 197)
        Me.PanelControl15.TabIndex = 156
        '
        'GV
        '
        Me.GV.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.GV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GV.BackgroundColor = System.Drawing.SystemColors.Control
        Me.GV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GV.ColumnHeadersHeight = 33
        Me.GV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VDate, Me.Particular, Me.Qty, Me.Rate, Me.Amount})
        Me.GV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GV.GridColor = System.Drawing.Color.SteelBlue
        Me.GV.Location = New System.Drawing.Point(0, 33)
        Me.GV.Name = "GV"
        Me.GV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GV.RowHeadersVisible = False
        Me.GV.RowHeadersWidth = 50
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        Me.GV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.GV.RowTemplate.Height = 20
        Me.GV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.GV.Size = New System.Drawing.Size(330, 131)
        Me.GV.TabIndex = 160
        '
        'VDate
        '
        Me.VDate.FillWeight = 15.0!
        Me.VDate.HeaderText = "Dt"
        Me.VDate.Name = "VDate"
        '
        'Particular
        '
        Me.Particular.FillWeight = 25.0!
        Me.Particular.HeaderText = "Particular"
        Me.Particular.Name = "Particular"
        '
        'Qty
        '
        Me.Qty.FillWeight = 10.0!
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        '
        'Rate
        '
        Me.Rate.FillWeight = 15.0!
        Me.Rate.HeaderText = "Rate"
        Me.Rate.Name = "Rate"
        '
        'Amount
        '
        Me.Amount.FillWeight = 15.0!
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'PanelControl19
        '
        Me.PanelControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl19.Controls.Add(Me.LTerm)
        Me.PanelControl19.Controls.Add(Me.LabelControl15)
        Me.PanelControl19.Controls.Add(Me.LabelControl7)
        Me.PanelControl19.Controls.Add(Me.IssuedValue)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl19.Location = New System.Drawing.Point(0, 164)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(330, 33)
        Me.PanelControl19.TabIndex = 159
        '
        'LTerm
        '
        Me.LTerm.Appearance.BackColor = System.Drawing.Color.White
        Me.LTerm.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTerm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTerm.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTerm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTerm.Location = New System.Drawing.Point(33, 0)
        Me.LTerm.Name = "LTerm"
        Me.LTerm.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LTerm.Size = New System.Drawing.Size(174, 33)
        Me.LTerm.TabIndex = 16
        Me.LTerm.Text = "0.00"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl15.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(33, 33)
        Me.LabelControl15.TabIndex = 15
        Me.LabelControl15.Text = "Term:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl7.Location = New System.Drawing.Point(207, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(42, 33)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Value:"
        '
        'IssuedValue
        '
        Me.IssuedValue.Appearance.BackColor = System.Drawing.Color.White
        Me.IssuedValue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IssuedValue.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IssuedValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IssuedValue.Dock = System.Windows.Forms.DockStyle.Right
        Me.IssuedValue.Location = New System.Drawing.Point(249, 0)
        Me.IssuedValue.Name = "IssuedValue"
        Me.IssuedValue.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.IssuedValue.Size = New System.Drawing.Size(81, 33)
        Me.IssuedValue.TabIndex = 8
        Me.IssuedValue.Text = "0.00"
        '
        'PanelControl26
        '
        Me.PanelControl26.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl26.Controls.Add(Me.LGiftno)
        Me.PanelControl26.Controls.Add(Me.LabelControl19)
        Me.PanelControl26.Controls.Add(Me.LGiftValue)
        Me.PanelControl26.Controls.Add(Me.LabelControl26)
        Me.PanelControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl26.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl26.Name = "PanelControl26"
        Me.PanelControl26.Size = New System.Drawing.Size(330, 33)
        Me.PanelControl26.TabIndex = 157
        '
        'LGiftno
        '
        Me.LGiftno.Appearance.BackColor = System.Drawing.Color.White
        Me.LGiftno.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGiftno.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LGiftno.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LGiftno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LGiftno.Location = New System.Drawing.Point(256, 0)
        Me.LGiftno.Name = "LGiftno"
        Me.LGiftno.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LGiftno.Size = New System.Drawing.Size(74, 33)
        Me.LGiftno.TabIndex = 7
        Me.LGiftno.Text = "0.00"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl19.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl19.Location = New System.Drawing.Point(207, 0)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(49, 33)
        Me.LabelControl19.TabIndex = 6
        Me.LabelControl19.Text = "Gift Qty:"
        '
        'LGiftValue
        '
        Me.LGiftValue.Appearance.BackColor = System.Drawing.Color.White
        Me.LGiftValue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGiftValue.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LGiftValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LGiftValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.LGiftValue.Location = New System.Drawing.Point(66, 0)
        Me.LGiftValue.Name = "LGiftValue"
        Me.LGiftValue.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LGiftValue.Size = New System.Drawing.Size(141, 33)
        Me.LGiftValue.TabIndex = 5
        Me.LGiftValue.Text = "0.00"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl26.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl26.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(66, 33)
        Me.LabelControl26.TabIndex = 4
        Me.LabelControl26.Text = "Gift Value:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PanelControl23)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 168)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(378, 219)
        Me.GroupControl1.TabIndex = 168
        Me.GroupControl1.Text = "Chit Info"
        '
        'PanelControl23
        '
        Me.PanelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl23.Controls.Add(Me.PanelControl20)
        Me.PanelControl23.Controls.Add(Me.PanelControl16)
        Me.PanelControl23.Controls.Add(Me.PanelControl25)
        Me.PanelControl23.Controls.Add(Me.PanelControl24)
        Me.PanelControl23.Controls.Add(Me.PanelControl14)
        Me.PanelControl23.Controls.Add(Me.PanelControl5)
        Me.PanelControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl23.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Size = New System.Drawing.Size(374, 197)
        Me.PanelControl23.TabIndex = 156
        '
        'PanelControl20
        '
        Me.PanelControl20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl20.Controls.Add(Me.LCreditGold)
        Me.PanelControl20.Controls.Add(Me.LabelControl17)
        Me.PanelControl20.Controls.Add(Me.LPaid)
        Me.PanelControl20.Controls.Add(Me.LabelControl13)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl20.Location = New System.Drawing.Point(0, 165)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(374, 33)
        Me.PanelControl20.TabIndex = 176
        '
        'LCreditGold
        '
        Me.LCreditGold.Appearance.BackColor = System.Drawing.Color.White
        Me.LCreditGold.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCreditGold.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LCreditGold.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LCreditGold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCreditGold.Location = New System.Drawing.Point(292, 0)
        Me.LCreditGold.Name = "LCreditGold"
        Me.LCreditGold.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LCreditGold.Size = New System.Drawing.Size(82, 33)
        Me.LCreditGold.TabIndex = 19
        Me.LCreditGold.Text = "0.00"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl17.Location = New System.Drawing.Point(215, 0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(77, 33)
        Me.LabelControl17.TabIndex = 18
        Me.LabelControl17.Text = "Credit Gold:"
        '
        'LPaid
        '
        Me.LPaid.Appearance.BackColor = System.Drawing.Color.White
        Me.LPaid.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPaid.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LPaid.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPaid.Dock = System.Windows.Forms.DockStyle.Left
        Me.LPaid.Location = New System.Drawing.Point(109, 0)
        Me.LPaid.Name = "LPaid"
        Me.LPaid.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LPaid.Size = New System.Drawing.Size(106, 33)
        Me.LPaid.TabIndex = 5
        Me.LPaid.Text = "0.00"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl13.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(109, 33)
        Me.LabelControl13.TabIndex = 4
        Me.LabelControl13.Text = "Paid Amount:"
        '
        'PanelControl16
        '
        Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl16.Controls.Add(Me.LChitCategory)
        Me.PanelControl16.Controls.Add(Me.LabelControl9)
        Me.PanelControl16.Controls.Add(Me.LSchemeValue)
        Me.PanelControl16.Controls.Add(Me.LabelControl12)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 132)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(374, 33)
        Me.PanelControl16.TabIndex = 175
        '
        'LChitCategory
        '
        Me.LChitCategory.Appearance.BackColor = System.Drawing.Color.White
        Me.LChitCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LChitCategory.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LChitCategory.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LChitCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LChitCategory.Location = New System.Drawing.Point(292, 0)
        Me.LChitCategory.Name = "LChitCategory"
        Me.LChitCategory.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LChitCategory.Size = New System.Drawing.Size(82, 33)
        Me.LChitCategory.TabIndex = 18
        Me.LChitCategory.Text = "0.00"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl9.Location = New System.Drawing.Point(209, 0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(83, 33)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Chit Category:"
        '
        'LSchemeValue
        '
        Me.LSchemeValue.Appearance.BackColor = System.Drawing.Color.White
        Me.LSchemeValue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSchemeValue.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LSchemeValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LSchemeValue.Dock = System.Windows.Forms.DockStyle.Left
        Me.LSchemeValue.Location = New System.Drawing.Point(109, 0)
        Me.LSchemeValue.Name = "LSchemeValue"
        Me.LSchemeValue.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LSchemeValue.Size = New System.Drawing.Size(100, 33)
        Me.LSchemeValue.TabIndex = 5
        Me.LSchemeValue.Text = "0.00"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl12.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(109, 33)
        Me.LabelControl12.TabIndex = 4
        Me.LabelControl12.Text = "Chit Group:"
        '
        'PanelControl25
        '
        Me.PanelControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl25.Controls.Add(Me.LabelControl28)
        Me.PanelControl25.Controls.Add(Me.LPaidDues)
        Me.PanelControl25.Controls.Add(Me.LabelControl35)
        Me.PanelControl25.Controls.Add(Me.LDues)
        Me.PanelControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl25.Location = New System.Drawing.Point(0, 99)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(374, 33)
        Me.PanelControl25.TabIndex = 174
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl28.Location = New System.Drawing.Point(236, 0)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(56, 33)
        Me.LabelControl28.TabIndex = 21
        Me.LabelControl28.Text = "Dues:"
        '
        'LPaidDues
        '
        Me.LPaidDues.Appearance.BackColor = System.Drawing.Color.White
        Me.LPaidDues.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPaidDues.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LPaidDues.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPaidDues.Dock = System.Windows.Forms.DockStyle.Left
        Me.LPaidDues.Location = New System.Drawing.Point(109, 0)
        Me.LPaidDues.Name = "LPaidDues"
        Me.LPaidDues.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LPaidDues.Size = New System.Drawing.Size(127, 33)
        Me.LPaidDues.TabIndex = 20
        Me.LPaidDues.Text = "0.00"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl35.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl35.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(109, 33)
        Me.LabelControl35.TabIndex = 19
        Me.LabelControl35.Text = "Paid Dues:"
        '
        'LDues
        '
        Me.LDues.Appearance.BackColor = System.Drawing.Color.White
        Me.LDues.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDues.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LDues.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDues.Dock = System.Windows.Forms.DockStyle.Right
        Me.LDues.Location = New System.Drawing.Point(292, 0)
        Me.LDues.Name = "LDues"
        Me.LDues.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LDues.Size = New System.Drawing.Size(82, 33)
        Me.LDues.TabIndex = 17
        Me.LDues.Text = "0.00"
        '
        'PanelControl24
        '
        Me.PanelControl24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl24.Controls.Add(Me.LDueAmount)
        Me.PanelControl24.Controls.Add(Me.LabelControl32)
        Me.PanelControl24.Controls.Add(Me.LBalanceDues)
        Me.PanelControl24.Controls.Add(Me.LabelControl34)
        Me.PanelControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl24.Location = New System.Drawing.Point(0, 66)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(374, 33)
        Me.PanelControl24.TabIndex = 173
        '
        'LDueAmount
        '
        Me.LDueAmount.Appearance.BackColor = System.Drawing.Color.White
        Me.LDueAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDueAmount.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LDueAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDueAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDueAmount.Location = New System.Drawing.Point(109, 0)
        Me.LDueAmount.Name = "LDueAmount"
        Me.LDueAmount.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LDueAmount.Size = New System.Drawing.Size(106, 33)
        Me.LDueAmount.TabIndex = 17
        Me.LDueAmount.Text = "0.00"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl32.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl32.Location = New System.Drawing.Point(215, 0)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(77, 33)
        Me.LabelControl32.TabIndex = 11
        Me.LabelControl32.Text = "Balance Dues:"
        '
        'LBalanceDues
        '
        Me.LBalanceDues.Appearance.BackColor = System.Drawing.Color.White
        Me.LBalanceDues.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalanceDues.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBalanceDues.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LBalanceDues.Dock = System.Windows.Forms.DockStyle.Right
        Me.LBalanceDues.Location = New System.Drawing.Point(292, 0)
        Me.LBalanceDues.Name = "LBalanceDues"
        Me.LBalanceDues.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBalanceDues.Size = New System.Drawing.Size(82, 33)
        Me.LBalanceDues.TabIndex = 10
        Me.LBalanceDues.Text = "0.00"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl34.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl34.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(109, 33)
        Me.LabelControl34.TabIndex = 4
        Me.LabelControl34.Text = "Due Amount:"
        '
        'PanelControl14
        '
        Me.PanelControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl14.Controls.Add(Me.LChitID)
        Me.PanelControl14.Controls.Add(Me.LabelControl8)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(374, 33)
        Me.PanelControl14.TabIndex = 172
        '
        'LChitID
        '
        Me.LChitID.Appearance.BackColor = System.Drawing.Color.White
        Me.LChitID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LChitID.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LChitID.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LChitID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LChitID.Location = New System.Drawing.Point(109, 0)
        Me.LChitID.Name = "LChitID"
        Me.LChitID.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LChitID.Size = New System.Drawing.Size(265, 33)
        Me.LChitID.TabIndex = 5
        Me.LChitID.Text = "0.00"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(109, 33)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "Chit ID:"
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.LChitGroup)
        Me.PanelControl5.Controls.Add(Me.LabelControl3)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(374, 33)
        Me.PanelControl5.TabIndex = 171
        '
        'LChitGroup
        '
        Me.LChitGroup.Appearance.BackColor = System.Drawing.Color.White
        Me.LChitGroup.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LChitGroup.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LChitGroup.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LChitGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LChitGroup.Location = New System.Drawing.Point(109, 0)
        Me.LChitGroup.Name = "LChitGroup"
        Me.LChitGroup.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LChitGroup.Size = New System.Drawing.Size(265, 33)
        Me.LChitGroup.TabIndex = 5
        Me.LChitGroup.Text = "0.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(109, 33)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Total Value:"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LPhone)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 134)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(724, 33)
        Me.PanelControl4.TabIndex = 145
        '
        'LPhone
        '
        Me.LPhone.Appearance.BackColor = System.Drawing.Color.White
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LPhone.Location = New System.Drawing.Point(149, 0)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LPhone.Size = New System.Drawing.Size(575, 33)
        Me.LPhone.TabIndex = 5
        Me.LPhone.Text = "Phone"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Phone:"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LAddress)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 101)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(724, 33)
        Me.PanelControl3.TabIndex = 144
        '
        'LAddress
        '
        Me.LAddress.Appearance.BackColor = System.Drawing.Color.White
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAddress.Location = New System.Drawing.Point(149, 0)
        Me.LAddress.Name = "LAddress"
        Me.LAddress.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LAddress.Size = New System.Drawing.Size(575, 33)
        Me.LAddress.TabIndex = 5
        Me.LAddress.Text = "Address"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Address:"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LAccount)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 68)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(724, 33)
        Me.PanelControl1.TabIndex = 143
        '
        'LAccount
        '
        Me.LAccount.Appearance.BackColor = System.Drawing.Color.White
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccount.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAccount.Location = New System.Drawing.Point(149, 0)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LAccount.Size = New System.Drawing.Size(575, 33)
        Me.LAccount.TabIndex = 5
        Me.LAccount.Text = "Customer"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Customer:"
        '
        'PanelControl13
        '
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Controls.Add(Me.LDate)
        Me.PanelControl13.Controls.Add(Me.LabelControl6)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(2, 35)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(724, 33)
        Me.PanelControl13.TabIndex = 142
        '
        'LDate
        '
        Me.LDate.Appearance.BackColor = System.Drawing.Color.White
        Me.LDate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDate.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDate.Location = New System.Drawing.Point(149, 0)
        Me.LDate.Name = "LDate"
        Me.LDate.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LDate.Size = New System.Drawing.Size(575, 33)
        Me.LDate.TabIndex = 10
        Me.LDate.Text = "16/04/1989"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "Date:"
        '
        'PanelControl12
        '
        Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl12.Controls.Add(Me.LVNo)
        Me.PanelControl12.Controls.Add(Me.LabelControl10)
        Me.PanelControl12.Controls.Add(Me.GOLDRATE)
        Me.PanelControl12.Controls.Add(Me.LabelControl1)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(724, 33)
        Me.PanelControl12.TabIndex = 141
        '
        'LVNo
        '
        Me.LVNo.Appearance.BackColor = System.Drawing.Color.White
        Me.LVNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVNo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LVNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LVNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LVNo.Location = New System.Drawing.Point(149, 0)
        Me.LVNo.Name = "LVNo"
        Me.LVNo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LVNo.Size = New System.Drawing.Size(398, 33)
        Me.LVNo.TabIndex = 10
        Me.LVNo.Text = "VNo"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl10.Location = New System.Drawing.Point(547, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(41, 33)
        Me.LabelControl10.TabIndex = 9
        Me.LabelControl10.Text = "Gold Rs."
        '
        'GOLDRATE
        '
        Me.GOLDRATE.Appearance.BackColor = System.Drawing.Color.White
        Me.GOLDRATE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GOLDRATE.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GOLDRATE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GOLDRATE.Dock = System.Windows.Forms.DockStyle.Right
        Me.GOLDRATE.Location = New System.Drawing.Point(588, 0)
        Me.GOLDRATE.Name = "GOLDRATE"
        Me.GOLDRATE.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.GOLDRATE.Size = New System.Drawing.Size(136, 33)
        Me.GOLDRATE.TabIndex = 8
        Me.GOLDRATE.Text = "VNo"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(149, 33)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "VNo:"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.BTNPrint)
        Me.PanelControl11.Controls.Add(Me.BTNSave)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl11.Location = New System.Drawing.Point(2, 516)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(724, 37)
        Me.PanelControl11.TabIndex = 140
        '
        'BTNPrint
        '
        Me.BTNPrint.Appearance.BackColor = System.Drawing.Color.RoyalBlue
        Me.BTNPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTNPrint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNPrint.Location = New System.Drawing.Point(354, 2)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(368, 33)
        Me.BTNPrint.TabIndex = 164
        Me.BTNPrint.Text = "(P)rint"
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSave.Location = New System.Drawing.Point(2, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(352, 33)
        Me.BTNSave.TabIndex = 163
        Me.BTNSave.Text = "(S)ave"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Groupname"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 155
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Scheme"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 78
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "SNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 54
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 39
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Due"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 78
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Netpay"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 77
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Paid"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 39
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.FillWeight = 125.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 97
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Gold"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 62
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 78
        '
        'frmChitGift
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 555)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChitGift"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CHIT PAYMENT"
        Me.TopMost = True
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl27.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.CGiftValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LVoucher.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.LValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LParticular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.TBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl26.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl23.ResumeLayout(False)
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl25.ResumeLayout(False)
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl24.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
