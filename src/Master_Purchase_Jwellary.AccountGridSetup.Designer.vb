Partial Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LabelControl14.TabIndex = 69
        Me.LabelControl14.Text = "Type:"
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl15.TabIndex = 56
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.Controls.Add(Me.EstLInvoiceamount)
        Me.Panel25.Controls.Add(Me.LabelControl8)
        Me.Panel25.Controls.Add(Me.LabelControl10)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(2, 163)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(188, 20)
        Me.Panel25.TabIndex = 282
        '
        'EstLInvoiceamount
        '
        Me.EstLInvoiceamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EstLInvoiceamount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EstLInvoiceamount.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstLInvoiceamount.ForeColor = System.Drawing.Color.Black
        Me.EstLInvoiceamount.Location = New System.Drawing.Point(39, 0)
        Me.EstLInvoiceamount.Name = "EstLInvoiceamount"
        Me.EstLInvoiceamount.Size = New System.Drawing.Size(149, 20)
        Me.EstLInvoiceamount.TabIndex = 77
        Me.EstLInvoiceamount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(39, 20)
        Me.LabelControl8.TabIndex = 69
        Me.LabelControl8.Text = "Value:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl10.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl10.TabIndex = 56
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Controls.Add(Me.RefDate)
        Me.Panel24.Controls.Add(Me.LabelControl4)
        Me.Panel24.Controls.Add(Me.LabelControl7)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(2, 143)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(188, 20)
        Me.Panel24.TabIndex = 281
        '
        'RefDate
        '
        Me.RefDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RefDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefDate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefDate.ForeColor = System.Drawing.Color.Black
        Me.RefDate.Location = New System.Drawing.Point(39, 0)
        Me.RefDate.Name = "RefDate"
        Me.RefDate.Size = New System.Drawing.Size(149, 20)
        Me.RefDate.TabIndex = 79
        Me.RefDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(39, 20)
        Me.LabelControl4.TabIndex = 69
        Me.LabelControl4.Text = "Date:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl7.TabIndex = 56
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.RefVNO)
        Me.Panel22.Controls.Add(Me.F4_Invoicedetails)
        Me.Panel22.Controls.Add(Me.LabelControl6)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Location = New System.Drawing.Point(2, 123)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(188, 20)
        Me.Panel22.TabIndex = 280
        '
        'RefVNO
        '
        Me.RefVNO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RefVNO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefVNO.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefVNO.ForeColor = System.Drawing.Color.Black
        Me.RefVNO.Location = New System.Drawing.Point(39, 0)
        Me.RefVNO.Name = "RefVNO"
        Me.RefVNO.Size = New System.Drawing.Size(149, 20)
        Me.RefVNO.TabIndex = 77
        Me.RefVNO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'F4_Invoicedetails
        '
        Me.F4_Invoicedetails.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.F4_Invoicedetails.Appearance.ForeColor = System.Drawing.Color.Black
        Me.F4_Invoicedetails.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.F4_Invoicedetails.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.F4_Invoicedetails.Dock = System.Windows.Forms.DockStyle.Left
        Me.F4_Invoicedetails.Location = New System.Drawing.Point(0, 0)
        Me.F4_Invoicedetails.Name = "F4_Invoicedetails"
        Me.F4_Invoicedetails.Size = New System.Drawing.Size(39, 20)
        Me.F4_Invoicedetails.TabIndex = 69
        Me.F4_Invoicedetails.Text = "F4.Bill:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl6.TabIndex = 56
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.LBalance)
        Me.Panel10.Controls.Add(Me.Label64)
        Me.Panel10.Controls.Add(Me.Label67)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(2, 103)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(188, 20)
        Me.Panel10.TabIndex = 279
        '
        'LBalance
        '
        Me.LBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBalance.Location = New System.Drawing.Point(49, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(139, 20)
        Me.LBalance.TabIndex = 70
        Me.LBalance.Text = "0.00"
        '
        'Label64
        '
        Me.Label64.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label64.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label64.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label64.Location = New System.Drawing.Point(0, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(49, 20)
        Me.Label64.TabIndex = 69
        Me.Label64.Text = "Balance:"
        '
        'Label67
        '
        Me.Label67.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label67.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label67.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Location = New System.Drawing.Point(0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(188, 20)
        Me.Label67.TabIndex = 56
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.LPhone)
        Me.Panel9.Controls.Add(Me.LabelControl13)
        Me.Panel9.Controls.Add(Me.LabelControl16)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(2, 83)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(188, 20)
        Me.Panel9.TabIndex = 278
        '
        'LPhone
        '
        Me.LPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPhone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LPhone.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LPhone.Location = New System.Drawing.Point(39, 0)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(149, 20)
        Me.LPhone.TabIndex = 70
        Me.LPhone.Text = "0.00"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(39, 20)
        Me.LabelControl13.TabIndex = 69
        Me.LabelControl13.Text = "Phone:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl16.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl16.TabIndex = 56
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.LCity)
        Me.Panel4.Controls.Add(Me.LabelControl3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(2, 63)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(188, 20)
        Me.Panel4.TabIndex = 277
        '
        'LCity
        '
        Me.LCity.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCity.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LCity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LCity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LCity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCity.Location = New System.Drawing.Point(0, 0)
        Me.LCity.Name = "LCity"
        Me.LCity.Size = New System.Drawing.Size(188, 20)
        Me.LCity.TabIndex = 71
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl3.TabIndex = 56
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Controls.Add(Me.LAddress)
        Me.Panel18.Controls.Add(Me.LabelControl30)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(2, 43)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(188, 20)
        Me.Panel18.TabIndex = 269
        '
        'LAddress
        '
        Me.LAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAddress.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAddress.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAddress.Location = New System.Drawing.Point(0, 0)
        Me.LAddress.Name = "LAddress"
        Me.LAddress.Size = New System.Drawing.Size(188, 20)
        Me.LAddress.TabIndex = 70
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl30.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl30.TabIndex = 56
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.LFullName)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(2, 23)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(188, 20)
        Me.Panel11.TabIndex = 268
        '
        'LFullName
        '
        Me.LFullName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFullName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LFullName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LFullName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LFullName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LFullName.Location = New System.Drawing.Point(0, 0)
        Me.LFullName.Name = "LFullName"
        Me.LFullName.Size = New System.Drawing.Size(188, 20)
        Me.LFullName.TabIndex = 71
        '
        'PanelControl16
        '
        Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl16.Controls.Add(Me.TAccount)
        Me.PanelControl16.Controls.Add(Me.LAccount)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(188, 21)
        Me.PanelControl16.TabIndex = 228
        '
        'TAccount
        '
        Me.TAccount.Appearance.BackColor = System.Drawing.Color.Lime
        Me.TAccount.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAccount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAccount.Location = New System.Drawing.Point(53, 0)
        Me.TAccount.Name = "TAccount"
        Me.TAccount.Size = New System.Drawing.Size(135, 21)
        Me.TAccount.TabIndex = 72
        Me.TAccount.Text = "Customer"
        '
        'LAccount
        '
        Me.LAccount.Appearance.BackColor = System.Drawing.Color.Green
        Me.LAccount.Appearance.BackColor2 = System.Drawing.Color.Lime
        Me.LAccount.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAccount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LAccount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LAccount.Dock = System.Windows.Forms.DockStyle.Left
        Me.LAccount.Location = New System.Drawing.Point(0, 0)
        Me.LAccount.Name = "LAccount"
        Me.LAccount.Size = New System.Drawing.Size(53, 21)
        Me.LAccount.TabIndex = 71
        Me.LAccount.Text = "F7-Name:"
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelControl7.Appearance.Options.UseFont = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.PGrid)
        Me.PanelControl7.Location = New System.Drawing.Point(7, 7)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(792, 572)
        Me.PanelControl7.TabIndex = 4
        '
        'PGrid
        '
        Me.PGrid.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.LightYellow
        Me.PGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.PGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.PGrid.ColumnHeadersHeight = 33
        Me.PGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CID, Me.Package, Me.BDescription, Me.Inclrate, Me.Pricetype, Me.PID, Me.Company, Me.Barcode, Me.Product, Me.BatchNO, Me.HUID, Me.Description, Me.Unit, Me.Quantity, Me.PRICELIST, Me.PurchaseRate, Me.ProductType, Me.LOCATION, Me.BALANCEQTY, Me.CODE, Me.SalesRate, Me.MRPRate, Me.DiscountRate, Me.DiscountAmount, Me.Weight, Me.GrossWeight, Me.Purity, Me.PurityLessWeight, Me.WastagesRate, Me.Wastages, Me.MakingCharge, Me.NetWeight, Me.Weightscale, Me.Gross, Me.TAX, Me.TAXAmount, Me.Taxable, Me.NetAmount, Me.BSize, Me.Salesman, Me.BColor, Me.BStyle, Me.BPattern, Me.BComment1, Me.Shortname})
        Me.PGrid.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGrid.GridColor = System.Drawing.Color.SteelBlue
        Me.PGrid.Location = New System.Drawing.Point(2, 2)
        Me.PGrid.Name = "PGrid"
        Me.PGrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.PGrid.RowHeadersWidth = 50
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.LightCyan
        Me.PGrid.RowsDefaultCellStyle = DataGridViewCellStyle37
        Me.PGrid.RowTemplate.Height = 30
        Me.PGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PGrid.Size = New System.Drawing.Size(788, 568)
        Me.PGrid.TabIndex = 135
        '
        'CID
        '
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        Me.CID.DefaultCellStyle = DataGridViewCellStyle38
        Me.CID.HeaderText = "CID"
        Me.CID.Name = "CID"
        Me.CID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CID.Visible = False
        '
        'Package
        '
        Me.Package.HeaderText = "Package"
        Me.Package.Name = "Package"
        '
        'BDescription
        '
        Me.BDescription.HeaderText = "BDescription"
        Me.BDescription.Name = "BDescription"
        '
        'Inclrate
        '
        Me.Inclrate.HeaderText = "Inclrate"
        Me.Inclrate.Name = "Inclrate"
        '
        'Pricetype
        '
        Me.Pricetype.HeaderText = "Pricetype"
        Me.Pricetype.Name = "Pricetype"
        '
        'PID
        '
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        Me.PID.DefaultCellStyle = DataGridViewCellStyle39
        Me.PID.HeaderText = "PID"
        Me.PID.Name = "PID"
        Me.PID.Visible = False
        '
        'Company
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        Me.Company.DefaultCellStyle = DataGridViewCellStyle40
        Me.Company.HeaderText = "COMPANY"
        Me.Company.Name = "Company"
        Me.Company.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Barcode
        '
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        Me.Barcode.DefaultCellStyle = DataGridViewCellStyle41
        Me.Barcode.HeaderText = "BARCODE"
        Me.Barcode.Name = "Barcode"
        '
        'Product
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        Me.Product.DefaultCellStyle = DataGridViewCellStyle42
        Me.Product.HeaderText = "PRODUCT"
        Me.Product.Name = "Product"
        '
        'BatchNO
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        Me.BatchNO.DefaultCellStyle = DataGridViewCellStyle43
        Me.BatchNO.HeaderText = "BATCH"
        Me.BatchNO.Name = "BatchNO"
        Me.BatchNO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'HUID
        '
        Me.HUID.HeaderText = "HUID"
        Me.HUID.Name = "HUID"
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        '
        'Unit
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.Unit.DefaultCellStyle = DataGridViewCellStyle12
        Me.Unit.HeaderText = "UNIT"
        Me.Unit.Name = "Unit"
        Me.Unit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Quantity
        '
        Me.Quantity.DataPropertyName = "1"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.Quantity.DefaultCellStyle = DataGridViewCellStyle13
        Me.Quantity.HeaderText = "QTY"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRICELIST
        '
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.PRICELIST.DefaultCellStyle = DataGridViewCellStyle14
        Me.PRICELIST.HeaderText = "PRICELIST"
        Me.PRICELIST.Name = "PRICELIST"
        Me.PRICELIST.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRICELIST.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PurchaseRate
        '
        Me.PurchaseRate.DataPropertyName = "1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.PurchaseRate.DefaultCellStyle = DataGridViewCellStyle15
        Me.PurchaseRate.HeaderText = "PurchaseRate"
        Me.PurchaseRate.Name = "PurchaseRate"
        Me.PurchaseRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PurchaseRate.Visible = False
        '
        'ProductType
        '
        Me.ProductType.HeaderText = "ProductType"
        Me.ProductType.Name = "ProductType"
        '
        'LOCATION
        '
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.LOCATION.DefaultCellStyle = DataGridViewCellStyle16
        Me.LOCATION.HeaderText = "LOCATION"
        Me.LOCATION.Name = "LOCATION"
        '
        'BALANCEQTY
        '
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.BALANCEQTY.DefaultCellStyle = DataGridViewCellStyle17
        Me.BALANCEQTY.HeaderText = "BALANCE"
        Me.BALANCEQTY.Name = "BALANCEQTY"
        '
        'CODE
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.CODE.DefaultCellStyle = DataGridViewCellStyle18
        Me.CODE.HeaderText = "CODE"
        Me.CODE.Name = "CODE"
        Me.CODE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SalesRate
        '
        Me.SalesRate.DataPropertyName = "1"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        Me.SalesRate.DefaultCellStyle = DataGridViewCellStyle19
        Me.SalesRate.HeaderText = "RATE"
        Me.SalesRate.Name = "SalesRate"
        Me.SalesRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MRPRate
        '
        Me.MRPRate.DataPropertyName = "1"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.MRPRate.DefaultCellStyle = DataGridViewCellStyle20
        Me.MRPRate.HeaderText = "MRP"
        Me.MRPRate.Name = "MRPRate"
        Me.MRPRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountRate
        '
        Me.DiscountRate.DataPropertyName = "0"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.DiscountRate.DefaultCellStyle = DataGridViewCellStyle21
        Me.DiscountRate.HeaderText = "DISC%"
        Me.DiscountRate.Name = "DiscountRate"
        Me.DiscountRate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DiscountAmount
        '
        Me.DiscountAmount.DataPropertyName = "0"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        Me.DiscountAmount.DefaultCellStyle = DataGridViewCellStyle22
        Me.DiscountAmount.HeaderText = "DISC"
        Me.DiscountAmount.Name = "DiscountAmount"
        Me.DiscountAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Weight
        '
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        '
        'GrossWeight
        '
        Me.GrossWeight.HeaderText = "GrossWeight"
        Me.GrossWeight.Name = "GrossWeight"
        '
        'Purity
        '
        Me.Purity.HeaderText = "Purity"
        Me.Purity.Name = "Purity"
        '
        'PurityLessWeight
        '
        Me.PurityLessWeight.HeaderText = "PurityLessWeight"
        Me.PurityLessWeight.Name = "PurityLessWeight"
        '
        'WastagesRate
        '
        Me.WastagesRate.HeaderText = "WastagesRate"
        Me.WastagesRate.Name = "WastagesRate"
        '
        'Wastages
        '
        Me.Wastages.HeaderText = "Wastages"
        Me.Wastages.Name = "Wastages"
        '
        'MakingCharge
        '
        Me.MakingCharge.HeaderText = "MakingCharge"
        Me.MakingCharge.Name = "MakingCharge"
        '
        'NetWeight
        '
        Me.NetWeight.HeaderText = "NetWeight"
        Me.NetWeight.Name = "NetWeight"
        '
        'Weightscale
        '
        Me.Weightscale.HeaderText = "Weightscale"
        Me.Weightscale.Name = "Weightscale"
        '
        'Gross
        '
        Me.Gross.HeaderText = "Gross"
        Me.Gross.Name = "Gross"
        '
        'TAX
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        Me.TAX.DefaultCellStyle = DataGridViewCellStyle23
        Me.TAX.HeaderText = "TAX"
        Me.TAX.Name = "TAX"
        Me.TAX.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'TAXAmount
        '
        Me.TAXAmount.DataPropertyName = "1"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        Me.TAXAmount.DefaultCellStyle = DataGridViewCellStyle25
        Me.TAXAmount.HeaderText = "TAXAmount"
        Me.TAXAmount.Name = "TAXAmount"
        '
        'Taxable
        '
        Me.Taxable.HeaderText = "Taxable"
        Me.Taxable.Name = "Taxable"
        '
        'NetAmount
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        Me.NetAmount.DefaultCellStyle = DataGridViewCellStyle26
        Me.NetAmount.HeaderText = "NETAMOUNT"
        Me.NetAmount.Name = "NetAmount"
        Me.NetAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BSize
        '
        Me.BSize.HeaderText = "Size"
        Me.BSize.Name = "BSize"
        '
        'Salesman
        '
        Me.Salesman.HeaderText = "Salesman"
        Me.Salesman.Name = "Salesman"
        Me.Salesman.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Salesman.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'BColor
        '
        Me.BColor.HeaderText = "Color"
        Me.BColor.Name = "BColor"
        '
        'BStyle
        '
        Me.BStyle.HeaderText = "Style"
        Me.BStyle.Name = "BStyle"
        '
        'BPattern
        '
        Me.BPattern.HeaderText = "Pattern"
        Me.BPattern.Name = "BPattern"
        '
        'BComment1
        '
        Me.BComment1.HeaderText = "Comment1"
        Me.BComment1.Name = "BComment1"
        '
        'Shortname
        '
        Me.Shortname.HeaderText = "Shortname"
        Me.Shortname.Name = "Shortname"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNBarcodePrint, Me.BTN_SinglelineBarcode, Me.GridAdjustmentToolStripMenuItem, Me.InsertLineToolStripMenuItem, Me.ToolStripSeparator3, Me.CMSDelete, Me.ToolStripSeparator2, Me.EditBatch, Me.EditProduct, Me.ToolStripSeparator4, Me.BTNSaveTemplate, Me.BTNFill, Me.ToolStripSeparator1, Me.GridAdjustToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(206, 248)
        '
        'BTNBarcodePrint
        '
        Me.BTNBarcodePrint.Name = "BTNBarcodePrint"
        Me.BTNBarcodePrint.Size = New System.Drawing.Size(205, 22)
        Me.BTNBarcodePrint.Text = "Barcode Print"
        '
        'BTN_SinglelineBarcode
        '
        Me.BTN_SinglelineBarcode.Name = "BTN_SinglelineBarcode"
        Me.BTN_SinglelineBarcode.Size = New System.Drawing.Size(205, 22)
        Me.BTN_SinglelineBarcode.Text = "Single Line Barcode Print"
        '
        'GridAdjustmentToolStripMenuItem
        '
        Me.GridAdjustmentToolStripMenuItem.Name = "GridAdjustmentToolStripMenuItem"
        Me.GridAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.GridAdjustmentToolStripMenuItem.Text = "Grid Adjustment"
        '
        'InsertLineToolStripMenuItem
        '
        Me.InsertLineToolStripMenuItem.Name = "InsertLineToolStripMenuItem"
        Me.InsertLineToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.InsertLineToolStripMenuItem.Text = "Insert Line"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(202, 6)
        '
        'CMSDelete
        '
        Me.CMSDelete.Name = "CMSDelete"
        Me.CMSDelete.Size = New System.Drawing.Size(205, 22)
        Me.CMSDelete.Text = "DELETE"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(202, 6)
        '
        'EditBatch
        '
        Me.EditBatch.Name = "EditBatch"
        Me.EditBatch.Size = New System.Drawing.Size(205, 22)
        Me.EditBatch.Text = "Edit Batch"
        '
        'EditProduct
        '
        Me.EditProduct.Name = "EditProduct"
        Me.EditProduct.Size = New System.Drawing.Size(205, 22)
        Me.EditProduct.Text = "Edit Product"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(202, 6)
        '
        'BTNSaveTemplate
        '
        Me.BTNSaveTemplate.Name = "BTNSaveTemplate"
        Me.BTNSaveTemplate.Size = New System.Drawing.Size(205, 22)
        Me.BTNSaveTemplate.Text = "Template"
        '
        'BTNFill
        '
        Me.BTNFill.Name = "BTNFill"
        Me.BTNFill.Size = New System.Drawing.Size(205, 22)
        Me.BTNFill.Text = "Fill"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(202, 6)
        '
        'GridAdjustToolStripMenuItem
        '
        Me.GridAdjustToolStripMenuItem.Name = "GridAdjustToolStripMenuItem"
        Me.GridAdjustToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.GridAdjustToolStripMenuItem.Text = "GridAdjust"
        '
        'BTG
        '
        Me.BTG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.BTG.GroupBordersVisible = False
        Me.BTG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LC_PGrid, Me.LC_RPanel, Me.LayoutControlItem7, Me.LayoutControlItem8})
        Me.BTG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.BTG.Location = New System.Drawing.Point(0, 0)
        Me.BTG.Name = "Root"
    End Sub

End Class
