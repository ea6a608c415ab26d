Partial Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        TDate.Text = "Sunday , 17 , May , 2015"
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl12.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(22, 32)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "F2:"
        Me.RPanel.Controls.Add(Me.PanelControl10)
        Me.RPanel.Controls.Add(Me.PanelControl19)
        Me.RPanel.Controls.Add(Me.PanelControl20)
        Me.RPanel.Controls.Add(Me.PanelControl18)
        Me.RPanel.Controls.Add(Me.PanelControl17)
        Me.RPanel.Location = New System.Drawing.Point(891, 7)
        Me.RPanel.Name = "RPanel"
        Me.RPanel.Size = New System.Drawing.Size(196, 576)
        Me.RPanel.TabIndex = 7
        '
        'PanelControl10
        '
        Me.PanelControl10.AutoSize = True
        Me.PanelControl10.Controls.Add(Me.Panel29)
        Me.PanelControl10.Controls.Add(Me.Panel30)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl10.Location = New System.Drawing.Point(2, 153)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(192, 95)
        Me.PanelControl10.TabIndex = 7
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.Controls.Add(Me.LabelControl58)
        Me.Panel29.Controls.Add(Me.LabelControl59)
        Me.Panel29.Controls.Add(Me.LabelControl60)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel29.Location = New System.Drawing.Point(2, 20)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(188, 18)
        Me.Panel29.TabIndex = 74
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl58.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl58.Location = New System.Drawing.Point(93, 0)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl58.TabIndex = 73
        Me.LabelControl58.Text = "0.00"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl59.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(93, 18)
        Me.LabelControl59.TabIndex = 72
        Me.LabelControl59.Text = "Last Bill Rs:"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl60.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl60.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(188, 18)
        Me.LabelControl60.TabIndex = 56
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.Controls.Add(Me.LabelControl61)
        Me.Panel30.Controls.Add(Me.LabelControl62)
        Me.Panel30.Controls.Add(Me.LabelControl63)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel30.Location = New System.Drawing.Point(2, 2)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(188, 18)
        Me.Panel30.TabIndex = 73
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl61.Location = New System.Drawing.Point(93, 0)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl61.TabIndex = 72
        Me.LabelControl61.Text = "0.00"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl62.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl62.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(93, 18)
        Me.LabelControl62.TabIndex = 71
        Me.LabelControl62.Text = "Last Bill No:"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl63.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl63.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl63.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(188, 18)
        Me.LabelControl63.TabIndex = 56
        '
        'PanelControl19
        '
        Me.PanelControl19.AutoSize = True
        Me.PanelControl19.Controls.Add(Me.Panel46)
        Me.PanelControl19.Controls.Add(Me.Panel17)
        Me.PanelControl19.Controls.Add(Me.Panel15)
        Me.PanelControl19.Controls.Add(Me.Panel20)
        Me.PanelControl19.Controls.Add(Me.Panel3)
        Me.PanelControl19.Controls.Add(Me.Panel2)
        Me.PanelControl19.Controls.Add(Me.Panel19)
        Me.PanelControl19.Controls.Add(Me.Panel21)
        Me.PanelControl19.Controls.Add(Me.Panel13)
        Me.PanelControl19.Controls.Add(Me.Panel1)
        Me.PanelControl19.Controls.Add(Me.Panel16)
        Me.PanelControl19.Controls.Add(Me.Panel12)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl19.Location = New System.Drawing.Point(2, 248)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(192, 228)
        Me.PanelControl19.TabIndex = 6
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.Controls.Add(Me.LInvoiceamount)
        Me.Panel46.Controls.Add(Me.Label40)
        Me.Panel46.Controls.Add(Me.Label21)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel46.Location = New System.Drawing.Point(2, 206)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(188, 20)
        Me.Panel46.TabIndex = 119
        '
        'LInvoiceamount
        '
        Me.LInvoiceamount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LInvoiceamount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInvoiceamount.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LInvoiceamount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LInvoiceamount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LInvoiceamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LInvoiceamount.Location = New System.Drawing.Point(93, 0)
        Me.LInvoiceamount.Name = "LInvoiceamount"
        Me.LInvoiceamount.Size = New System.Drawing.Size(95, 20)
        Me.LInvoiceamount.TabIndex = 85
        Me.LInvoiceamount.Text = "0.00"
        '
        'Label40
        '
        Me.Label40.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(93, 20)
        Me.Label40.TabIndex = 84
        Me.Label40.Text = "Netamount:"
        '
        'Label21
        '
        Me.Label21.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label21.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(188, 20)
        Me.Label21.TabIndex = 56
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.Controls.Add(Me.LDiscount_II)
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Controls.Add(Me.Label32)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(2, 188)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(188, 18)
        Me.Panel17.TabIndex = 116
        '
        'LDiscount_II
        '
        Me.LDiscount_II.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LDiscount_II.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDiscount_II.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LDiscount_II.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LDiscount_II.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDiscount_II.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDiscount_II.Location = New System.Drawing.Point(93, 0)
        Me.LDiscount_II.Name = "LDiscount_II"
        Me.LDiscount_II.Size = New System.Drawing.Size(95, 18)
        Me.LDiscount_II.TabIndex = 74
        Me.LDiscount_II.Text = "0.00"
        '
        'Label8
        '
        Me.Label8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 18)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "CD:"
        '
        'Label32
        '
        Me.Label32.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label32.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(188, 18)
        Me.Label32.TabIndex = 56
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.LNetamount)
        Me.Panel15.Controls.Add(Me.Label46)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.ForeColor = System.Drawing.Color.White
        Me.Panel15.Location = New System.Drawing.Point(2, 169)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(188, 19)
        Me.Panel15.TabIndex = 115
        '
        'LNetamount
        '
        Me.LNetamount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNetamount.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LNetamount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LNetamount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LNetamount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LNetamount.Location = New System.Drawing.Point(93, 0)
        Me.LNetamount.Name = "LNetamount"
        Me.LNetamount.Size = New System.Drawing.Size(95, 19)
        Me.LNetamount.TabIndex = 72
        Me.LNetamount.Text = "0.00"
        '
        'Label46
        '
        Me.Label46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.Label46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(93, 19)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "Net Rate:"
        '
        'Label26
        '
        Me.Label26.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label26.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(188, 19)
        Me.Label26.TabIndex = 56
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.LabelControl34)
        Me.Panel20.Controls.Add(Me.LabelControl35)
        Me.Panel20.Controls.Add(Me.LabelControl36)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(2, 149)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(188, 20)
        Me.Panel20.TabIndex = 114
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl34.Location = New System.Drawing.Point(93, 0)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl34.TabIndex = 85
        Me.LabelControl34.Text = "0.00"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl35.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(93, 20)
        Me.LabelControl35.TabIndex = 84
        Me.LabelControl35.Text = "H.M Charge:"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl36.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(188, 20)
        Me.LabelControl36.TabIndex = 56
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.LTax)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(2, 130)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(188, 19)
        Me.Panel3.TabIndex = 113
        '
        'LTax
        '
        Me.LTax.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LTax.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTax.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTax.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTax.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTax.Location = New System.Drawing.Point(93, 0)
        Me.LTax.Name = "LTax"
        Me.LTax.Size = New System.Drawing.Size(95, 19)
        Me.LTax.TabIndex = 72
        Me.LTax.Text = "0.00"
        '
        'Label6
        '
        Me.Label6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 19)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Tax:"
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label7.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(188, 19)
        Me.Label7.TabIndex = 56
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.LTaxable)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 113)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(188, 17)
        Me.Panel2.TabIndex = 112
        '
        'LTaxable
        '
        Me.LTaxable.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LTaxable.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTaxable.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LTaxable.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTaxable.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTaxable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTaxable.Location = New System.Drawing.Point(93, 0)
        Me.LTaxable.Name = "LTaxable"
        Me.LTaxable.Size = New System.Drawing.Size(95, 17)
        Me.LTaxable.TabIndex = 73
        Me.LTaxable.Text = "0.00"
        '
        'Label4
        '
        Me.Label4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 17)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Taxable:"
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label5.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 17)
        Me.Label5.TabIndex = 56
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.Controls.Add(Me.LDiscount)
        Me.Panel19.Controls.Add(Me.LabelControl32)
        Me.Panel19.Controls.Add(Me.LabelControl33)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(2, 94)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(188, 19)
        Me.Panel19.TabIndex = 111
        '
        'LDiscount
        '
        Me.LDiscount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LDiscount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDiscount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LDiscount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LDiscount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LDiscount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDiscount.Location = New System.Drawing.Point(93, 0)
        Me.LDiscount.Name = "LDiscount"
        Me.LDiscount.Size = New System.Drawing.Size(95, 19)
        Me.LDiscount.TabIndex = 74
        Me.LDiscount.Text = "0.00"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl32.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(93, 19)
        Me.LabelControl32.TabIndex = 73
        Me.LabelControl32.Text = "Discount:"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl33.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(188, 19)
        Me.LabelControl33.TabIndex = 56
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.LNETWeight)
        Me.Panel21.Controls.Add(Me.LabelControl9)
        Me.Panel21.Controls.Add(Me.LabelControl11)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(2, 75)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(188, 19)
        Me.Panel21.TabIndex = 110
        '
        'LNETWeight
        '
        Me.LNETWeight.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LNETWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNETWeight.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LNETWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LNETWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LNETWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LNETWeight.Location = New System.Drawing.Point(93, 0)
        Me.LNETWeight.Name = "LNETWeight"
        Me.LNETWeight.Size = New System.Drawing.Size(95, 19)
        Me.LNETWeight.TabIndex = 73
        Me.LNETWeight.Text = "0.00"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl9.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(93, 19)
        Me.LabelControl9.TabIndex = 72
        Me.LabelControl9.Text = "NET Weight"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(188, 19)
        Me.LabelControl11.TabIndex = 56
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.LMakingCharges)
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.Label20)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(2, 57)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(188, 18)
        Me.Panel13.TabIndex = 76
        '
        'LMakingCharges
        '
        Me.LMakingCharges.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LMakingCharges.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LMakingCharges.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LMakingCharges.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LMakingCharges.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LMakingCharges.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LMakingCharges.Location = New System.Drawing.Point(93, 0)
        Me.LMakingCharges.Name = "LMakingCharges"
        Me.LMakingCharges.Size = New System.Drawing.Size(95, 18)
        Me.LMakingCharges.TabIndex = 72
        Me.LMakingCharges.Text = "0.00"
        '
        'Label25
        '
        Me.Label25.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(93, 18)
        Me.Label25.TabIndex = 71
        Me.Label25.Text = "M.C:"
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label20.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(188, 18)
        Me.Label20.TabIndex = 56
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LWastages)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(188, 19)
        Me.Panel1.TabIndex = 75
        '
        'LWastages
        '
        Me.LWastages.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LWastages.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWastages.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LWastages.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LWastages.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LWastages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LWastages.Location = New System.Drawing.Point(93, 0)
        Me.LWastages.Name = "LWastages"
        Me.LWastages.Size = New System.Drawing.Size(95, 19)
        Me.LWastages.TabIndex = 73
        Me.LWastages.Text = "0.00"
        '
        'Label1
        '
        Me.Label1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 19)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Wastages:"
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label3.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 19)
        Me.Label3.TabIndex = 56
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.LWeight)
        Me.Panel16.Controls.Add(Me.Label22)
        Me.Panel16.Controls.Add(Me.Label29)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(2, 20)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(188, 18)
        Me.Panel16.TabIndex = 74
        '
        'LWeight
        '
        Me.LWeight.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWeight.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LWeight.Location = New System.Drawing.Point(93, 0)
        Me.LWeight.Name = "LWeight"
        Me.LWeight.Size = New System.Drawing.Size(95, 18)
        Me.LWeight.TabIndex = 73
        Me.LWeight.Text = "0.00"
        '
        'Label22
        '
        Me.Label22.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(93, 18)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Weight:"
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.Label29.Appearance.ForeColor = System.Drawing.Color.White
        Me.Label29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
    End Sub

End Class
