Partial Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(140, 41)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.LSilverWeight
        Me.LayoutControlItem18.Location = New System.Drawing.Point(720, 0)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.OptionsTableLayoutItem.ColumnIndex = 8
        Me.LayoutControlItem18.Size = New System.Drawing.Size(80, 41)
        Me.LayoutControlItem18.Text = "S.Wt"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(25, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.LGoldWeight
        Me.LayoutControlItem19.Location = New System.Drawing.Point(620, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.OptionsTableLayoutItem.ColumnIndex = 7
        Me.LayoutControlItem19.Size = New System.Drawing.Size(100, 41)
        Me.LayoutControlItem19.Text = "G.Wt"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(25, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.TInvoice
        Me.LayoutControlItem20.Location = New System.Drawing.Point(320, 0)
        Me.LayoutControlItem20.MinSize = New System.Drawing.Size(22, 26)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.OptionsTableLayoutItem.ColumnIndex = 4
        Me.LayoutControlItem20.Size = New System.Drawing.Size(100, 41)
        Me.LayoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.LayoutControl2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(0, 51)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(1010, 630)
        Me.PanelControl6.TabIndex = 1
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.LayoutControl3)
        Me.LayoutControl2.Controls.Add(Me.PanelControl15)
        Me.LayoutControl2.Controls.Add(Me.RPanel)
        Me.LayoutControl2.Controls.Add(Me.PanelControl7)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(360, 304, 250, 350)
        Me.LayoutControl2.Root = Me.BTG
        Me.LayoutControl2.Size = New System.Drawing.Size(1006, 626)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.Salestype)
        Me.LayoutControl3.Controls.Add(Me.LabelControl2)
        Me.LayoutControl3.Controls.Add(Me.BTNSearch)
        Me.LayoutControl3.Controls.Add(Me.LStatus)
        Me.LayoutControl3.Controls.Add(Me.BTNNew)
        Me.LayoutControl3.Controls.Add(Me.BTNPrint)
        Me.LayoutControl3.Controls.Add(Me.BTN_Refresh)
        Me.LayoutControl3.Controls.Add(Me.BTNReprint)
        Me.LayoutControl3.Controls.Add(Me.BTNSave)
        Me.LayoutControl3.Controls.Add(Me.BTNDELETE)
        Me.LayoutControl3.Location = New System.Drawing.Point(7, 583)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.FLG
        Me.LayoutControl3.Size = New System.Drawing.Size(792, 36)
        Me.LayoutControl3.TabIndex = 10
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'Salestype
        '
        Me.Salestype.Appearance.BackColor = System.Drawing.Color.Green
        Me.Salestype.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Salestype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salestype.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.Salestype.Appearance.ForeColor = System.Drawing.Color.White
        Me.Salestype.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Salestype.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Salestype.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.Salestype.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Salestype.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.Salestype.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.Salestype.Location = New System.Drawing.Point(724, 2)
        Me.Salestype.Name = "Salestype"
        Me.Salestype.Size = New System.Drawing.Size(66, 32)
        Me.Salestype.StyleController = Me.LayoutControl3
        Me.Salestype.TabIndex = 175
        Me.Salestype.Tag = "m10*"
        Me.Salestype.Text = "STYPE"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl2.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(654, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(66, 32)
        Me.LabelControl2.StyleController = Me.LayoutControl3
        Me.LabelControl2.TabIndex = 174
        Me.LabelControl2.Tag = "m10*"
        Me.LabelControl2.Text = "Hold"
        '
        'BTNSearch
        '
        Me.BTNSearch.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNSearch.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.BTNSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSearch.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSearch.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSearch.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSearch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSearch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSearch.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSearch.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.BTNSearch.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSearch.Location = New System.Drawing.Point(584, 2)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(66, 32)
        Me.BTNSearch.StyleController = Me.LayoutControl3
        Me.BTNSearch.TabIndex = 173
        Me.BTNSearch.Tag = "m10*"
        Me.BTNSearch.Text = "Searc(H)"
        '
        'LStatus
        '
        Me.LStatus.Appearance.BackColor = System.Drawing.Color.Green
        Me.LStatus.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LStatus.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.Appearance.ForeColor = System.Drawing.Color.White
        Me.LStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LStatus.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LStatus.Location = New System.Drawing.Point(422, 2)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(158, 32)
        Me.LStatus.StyleController = Me.LayoutControl3
        Me.LStatus.TabIndex = 174
        Me.LStatus.Text = "Refresh"
        '
        'BTNNew
        '
        Me.BTNNew.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNNew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNew.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNNew.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNNew.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNNew.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNNew.AutoEllipsis = True
        Me.BTNNew.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNNew.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTNNew.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNNew.LineVisible = True
        Me.BTNNew.Location = New System.Drawing.Point(2, 2)
        Me.BTNNew.Name = "BTNNew"
        Me.BTNNew.Size = New System.Drawing.Size(66, 32)
        Me.BTNNew.StyleController = Me.LayoutControl3
        Me.BTNNew.TabIndex = 167
        Me.BTNNew.Text = "(N)ew  "
        '
        'BTNPrint
        '
        Me.BTNPrint.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNPrint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNPrint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNPrint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNPrint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNPrint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNPrint.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTNPrint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNPrint.LineVisible = True
        Me.BTNPrint.Location = New System.Drawing.Point(282, 2)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(66, 32)
        Me.BTNPrint.StyleController = Me.LayoutControl3
        Me.BTNPrint.TabIndex = 170
        Me.BTNPrint.Tag = "m3*"
        Me.BTNPrint.Text = "  (P)rint  "
        '
        'BTN_Refresh
        '
        Me.BTN_Refresh.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTN_Refresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Refresh.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTN_Refresh.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_Refresh.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Refresh.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTN_Refresh.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTN_Refresh.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_Refresh.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTN_Refresh.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTN_Refresh.LineVisible = True
        Me.BTN_Refresh.Location = New System.Drawing.Point(352, 2)
        Me.BTN_Refresh.Name = "BTN_Refresh"
        Me.BTN_Refresh.Size = New System.Drawing.Size(66, 32)
        Me.BTN_Refresh.StyleController = Me.LayoutControl3
        Me.BTN_Refresh.TabIndex = 172
        Me.BTN_Refresh.Text = "Refresh"
        '
        'BTNReprint
        '
        Me.BTNReprint.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNReprint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNReprint.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNReprint.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNReprint.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNReprint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNReprint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNReprint.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNReprint.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTNReprint.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNReprint.LineVisible = True
        Me.BTNReprint.Location = New System.Drawing.Point(212, 2)
        Me.BTNReprint.Name = "BTNReprint"
        Me.BTNReprint.Size = New System.Drawing.Size(66, 32)
        Me.BTNReprint.StyleController = Me.LayoutControl3
        Me.BTNReprint.TabIndex = 169
        Me.BTNReprint.Tag = "m3*"
        Me.BTNReprint.Text = "(R)ePrint"
        Me.BTNReprint.Visible = False
        '
        'BTNSave
        '
        Me.BTNSave.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNSave.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNSave.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNSave.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNSave.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTNSave.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNSave.LineVisible = True
        Me.BTNSave.Location = New System.Drawing.Point(72, 2)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(66, 32)
        Me.BTNSave.StyleController = Me.LayoutControl3
        Me.BTNSave.TabIndex = 167
        Me.BTNSave.Tag = "m1*"
        Me.BTNSave.Text = "(S)ave    "
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTNDELETE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDELETE.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BTNDELETE.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTNDELETE.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNDELETE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNDELETE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BTNDELETE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNDELETE.LineLocation = DevExpress.XtraEditors.LineLocation.Left
        Me.BTNDELETE.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.BTNDELETE.LineVisible = True
        Me.BTNDELETE.Location = New System.Drawing.Point(142, 2)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(66, 32)
        Me.BTNDELETE.StyleController = Me.LayoutControl3
        Me.BTNDELETE.TabIndex = 168
        Me.BTNDELETE.Tag = "m2*"
        Me.BTNDELETE.Text = "(D)elete"
        Me.BTNDELETE.Visible = False
        '
        'FLG
        '
        Me.FLG.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.FLG.GroupBordersVisible = False
        Me.FLG.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem22, Me.LayoutControlItem23})
        Me.FLG.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.FLG.Location = New System.Drawing.Point(0, 0)
        Me.FLG.Name = "FLG"
        Me.FLG.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Percent, .Width = 100.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}, New DevExpress.XtraLayout.ColumnDefinition() With {.SizeType = System.Windows.Forms.SizeType.Absolute, .Width = 70.0R}})
        Me.FLG.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {New DevExpress.XtraLayout.RowDefinition() With {.Height = 100.0R, .SizeType = System.Windows.Forms.SizeType.Percent}})
        Me.FLG.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.FLG.Size = New System.Drawing.Size(792, 36)
        Me.FLG.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.BTNNew
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.BTNSave
        Me.LayoutControlItem10.Location = New System.Drawing.Point(70, 0)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem10.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.BTNDELETE
        Me.LayoutControlItem11.Location = New System.Drawing.Point(140, 0)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.OptionsTableLayoutItem.ColumnIndex = 2
        Me.LayoutControlItem11.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.BTNReprint
        Me.LayoutControlItem12.Location = New System.Drawing.Point(210, 0)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.OptionsTableLayoutItem.ColumnIndex = 3
        Me.LayoutControlItem12.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.BTNPrint
        Me.LayoutControlItem13.Location = New System.Drawing.Point(280, 0)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.OptionsTableLayoutItem.ColumnIndex = 4
        Me.LayoutControlItem13.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.BTN_Refresh
        Me.LayoutControlItem14.Location = New System.Drawing.Point(350, 0)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.OptionsTableLayoutItem.ColumnIndex = 5
        Me.LayoutControlItem14.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.LStatus
        Me.LayoutControlItem15.Location = New System.Drawing.Point(420, 0)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(17, 16)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.OptionsTableLayoutItem.ColumnIndex = 6
        Me.LayoutControlItem15.Size = New System.Drawing.Size(162, 36)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.BTNSearch
        Me.LayoutControlItem16.Location = New System.Drawing.Point(582, 0)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(24, 20)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.OptionsTableLayoutItem.ColumnIndex = 7
        Me.LayoutControlItem16.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.LabelControl2
        Me.LayoutControlItem22.Location = New System.Drawing.Point(652, 0)
        Me.LayoutControlItem22.MinSize = New System.Drawing.Size(16, 18)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.OptionsTableLayoutItem.ColumnIndex = 8
        Me.LayoutControlItem22.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.Salestype
        Me.LayoutControlItem23.Location = New System.Drawing.Point(722, 0)
        Me.LayoutControlItem23.MinSize = New System.Drawing.Size(16, 18)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.OptionsTableLayoutItem.ColumnIndex = 9
        Me.LayoutControlItem23.Size = New System.Drawing.Size(70, 36)
        Me.LayoutControlItem23.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.TDate)
        Me.PanelControl15.Controls.Add(Me.LabelControl12)
        Me.PanelControl15.Location = New System.Drawing.Point(803, 583)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(196, 36)
        Me.PanelControl15.TabIndex = 9
        '
        'TDate
        '
        Me.TDate.Appearance.BackColor = System.Drawing.Color.Green
        Me.TDate.Appearance.BackColor2 = System.Drawing.Color.Lime
        Me.TDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Appearance.ForeColor = System.Drawing.Color.White
        Me.TDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDate.Location = New System.Drawing.Point(24, 2)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(170, 32)
        Me.TDate.TabIndex = 1
        Me.TDate.Text = "Sunday , 17 , May , 2015"
        '
        'LabelControl12
        '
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
        '
        'RPanel
        '
        Me.RPanel.Controls.Add(Me.PanelControl19)
        Me.RPanel.Controls.Add(Me.PanelControl20)
        Me.RPanel.Controls.Add(Me.PanelControl17)
        Me.RPanel.Location = New System.Drawing.Point(803, 7)
        Me.RPanel.Name = "RPanel"
        Me.RPanel.Size = New System.Drawing.Size(196, 572)
        Me.RPanel.TabIndex = 7
        '
        'PanelControl19
        '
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
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl19.Location = New System.Drawing.Point(2, 267)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(192, 260)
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
        Me.Panel17.Controls.Add(Me.CashDiscounttxt)
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Controls.Add(Me.Label32)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(2, 188)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(188, 18)
        Me.Panel17.TabIndex = 116
        '
        'CashDiscounttxt
        '
        Me.CashDiscounttxt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CashDiscounttxt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashDiscounttxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CashDiscounttxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CashDiscounttxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.CashDiscounttxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CashDiscounttxt.Location = New System.Drawing.Point(93, 0)
        Me.CashDiscounttxt.Name = "CashDiscounttxt"
        Me.CashDiscounttxt.Size = New System.Drawing.Size(95, 18)
        Me.CashDiscounttxt.TabIndex = 74
        Me.CashDiscounttxt.Text = "0.00"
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
    End Sub


End Class
