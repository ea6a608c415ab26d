<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaff_attendance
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LTotal = New DevExpress.XtraEditors.LabelControl()
        Me.leb = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LAbsents = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LPresents = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNBatta = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TDate = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PGRID = New SelnoNix.MyDataGridView()
        Me.Account = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Morning = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MInTime = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.MoutTime = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Evening = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.EInTime = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.EOutTime = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Narrations = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bata = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LSetpresent = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNSearch = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PGRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(831, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(200, 507)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AutoSize = True
        Me.GroupControl2.Controls.Add(Me.PanelControl7)
        Me.GroupControl2.Controls.Add(Me.PanelControl6)
        Me.GroupControl2.Controls.Add(Me.PanelControl5)
        Me.GroupControl2.Controls.Add(Me.PanelControl4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 55)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(200, 122)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Statistics"
        '
        'PanelControl7
        '
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.LTotal)
        Me.PanelControl7.Controls.Add(Me.leb)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 95)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(196, 25)
        Me.PanelControl7.TabIndex = 7
        '
        'LTotal
        '
        Me.LTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LTotal.Location = New System.Drawing.Point(48, 0)
        Me.LTotal.Name = "LTotal"
        Me.LTotal.Size = New System.Drawing.Size(148, 25)
        Me.LTotal.TabIndex = 4
        Me.LTotal.Text = "0.00"
        '
        'leb
        '
        Me.leb.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.leb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.leb.Dock = System.Windows.Forms.DockStyle.Left
        Me.leb.Location = New System.Drawing.Point(0, 0)
        Me.leb.Name = "leb"
        Me.leb.Size = New System.Drawing.Size(48, 25)
        Me.leb.TabIndex = 3
        Me.leb.Text = "Total"
        '
        'PanelControl6
        '
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl6.Controls.Add(Me.LAbsents)
        Me.PanelControl6.Controls.Add(Me.LabelControl6)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 70)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(196, 25)
        Me.PanelControl6.TabIndex = 6
        '
        'LAbsents
        '
        Me.LAbsents.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LAbsents.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LAbsents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAbsents.Location = New System.Drawing.Point(48, 0)
        Me.LAbsents.Name = "LAbsents"
        Me.LAbsents.Size = New System.Drawing.Size(148, 25)
        Me.LAbsents.TabIndex = 4
        Me.LAbsents.Text = "0.00"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 25)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Absents"
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.LPresents)
        Me.PanelControl5.Controls.Add(Me.LabelControl4)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 45)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(196, 25)
        Me.PanelControl5.TabIndex = 5
        '
        'LPresents
        '
        Me.LPresents.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LPresents.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LPresents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LPresents.Location = New System.Drawing.Point(48, 0)
        Me.LPresents.Name = "LPresents"
        Me.LPresents.Size = New System.Drawing.Size(148, 25)
        Me.LPresents.TabIndex = 4
        Me.LPresents.Text = "0.00"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 25)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Presents"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.BTNBatta)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(196, 25)
        Me.PanelControl4.TabIndex = 4
        '
        'BTNBatta
        '
        Me.BTNBatta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BTNBatta.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTNBatta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNBatta.Location = New System.Drawing.Point(48, 0)
        Me.BTNBatta.Name = "BTNBatta"
        Me.BTNBatta.Size = New System.Drawing.Size(148, 25)
        Me.BTNBatta.TabIndex = 4
        Me.BTNBatta.Text = "0.00"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 25)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Bata"
        '
        'GroupControl1
        '
        Me.GroupControl1.AutoSize = True
        Me.GroupControl1.Controls.Add(Me.TDate)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(200, 55)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Date"
        '
        'TDate
        '
        Me.TDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDate.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.TDate.Location = New System.Drawing.Point(2, 20)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(196, 33)
        Me.TDate.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.PGRID)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(831, 507)
        Me.PanelControl2.TabIndex = 1
        '
        'PGRID
        '
        Me.PGRID.AllowUserToAddRows = False
        Me.PGRID.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGRID.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.PGRID.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGRID.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PGRID.ColumnHeadersHeight = 30
        Me.PGRID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Account, Me.Phone, Me.Morning, Me.MInTime, Me.MoutTime, Me.Evening, Me.EInTime, Me.EOutTime, Me.Narrations, Me.Bata})
        Me.PGRID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGRID.Location = New System.Drawing.Point(0, 36)
        Me.PGRID.Name = "PGRID"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGRID.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.PGRID.RowTemplate.Height = 30
        Me.PGRID.Size = New System.Drawing.Size(831, 471)
        Me.PGRID.TabIndex = 2
        '
        'Account
        '
        Me.Account.FillWeight = 20.0!
        Me.Account.HeaderText = "Staff Name"
        Me.Account.Name = "Account"
        '
        'Phone
        '
        Me.Phone.FillWeight = 10.0!
        Me.Phone.HeaderText = "Phone"
        Me.Phone.Name = "Phone"
        Me.Phone.ReadOnly = True
        '
        'Morning
        '
        Me.Morning.FillWeight = 8.0!
        Me.Morning.HeaderText = "Morning"
        Me.Morning.Name = "Morning"
        Me.Morning.ReadOnly = True
        Me.Morning.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Morning.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'MInTime
        '
        Me.MInTime.FillWeight = 10.0!
        Me.MInTime.HeaderText = "InTime"
        Me.MInTime.Name = "MInTime"
        Me.MInTime.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MInTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'MoutTime
        '
        Me.MoutTime.FillWeight = 10.0!
        Me.MoutTime.HeaderText = "outTime"
        Me.MoutTime.Name = "MoutTime"
        Me.MoutTime.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MoutTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Evening
        '
        Me.Evening.FillWeight = 8.0!
        Me.Evening.HeaderText = "Evening"
        Me.Evening.Name = "Evening"
        '
        'EInTime
        '
        Me.EInTime.FillWeight = 10.0!
        Me.EInTime.HeaderText = "InTime"
        Me.EInTime.Name = "EInTime"
        '
        'EOutTime
        '
        Me.EOutTime.FillWeight = 10.0!
        Me.EOutTime.HeaderText = "OutTime"
        Me.EOutTime.Name = "EOutTime"
        '
        'Narrations
        '
        Me.Narrations.FillWeight = 10.0!
        Me.Narrations.HeaderText = "Narrations"
        Me.Narrations.Name = "Narrations"
        '
        'Bata
        '
        Me.Bata.FillWeight = 7.0!
        Me.Bata.HeaderText = "Bata"
        Me.Bata.Name = "Bata"
        Me.Bata.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Bata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LSetpresent)
        Me.PanelControl3.Controls.Add(Me.BTNUpdate)
        Me.PanelControl3.Controls.Add(Me.BTNSave)
        Me.PanelControl3.Controls.Add(Me.BTNSearch)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(831, 36)
        Me.PanelControl3.TabIndex = 1
        '
        'LSetpresent
        '
        Me.LSetpresent.Dock = System.Windows.Forms.DockStyle.Right
        Me.LSetpresent.Location = New System.Drawing.Point(537, 0)
        Me.LSetpresent.Name = "LSetpresent"
        Me.LSetpresent.Size = New System.Drawing.Size(98, 36)
        Me.LSetpresent.TabIndex = 4
        Me.LSetpresent.Text = "Present all"
        '
        'BTNUpdate
        '
        Me.BTNUpdate.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNUpdate.Location = New System.Drawing.Point(635, 0)
        Me.BTNUpdate.Name = "BTNUpdate"
        Me.BTNUpdate.Size = New System.Drawing.Size(98, 36)
        Me.BTNUpdate.TabIndex = 2
        Me.BTNUpdate.Text = "Update"
        '
        'BTNSave
        '
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.Location = New System.Drawing.Point(733, 0)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(98, 36)
        Me.BTNSave.TabIndex = 1
        Me.BTNSave.Text = "Save"
        '
        'BTNSearch
        '
        Me.BTNSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSearch.Location = New System.Drawing.Point(0, 0)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(98, 36)
        Me.BTNSearch.TabIndex = 0
        Me.BTNSearch.Text = "Show All"
        '
        'frmStaff_attendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1031, 507)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmStaff_attendance"
        Me.Text = "frmStaff_attendance"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PGRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PGRID As MyDataGridView
    Friend WithEvents Account As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Morning As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MInTime As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents MoutTime As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Evening As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EInTime As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents EOutTime As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Narrations As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bata As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BTNSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LSetpresent As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents leb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAbsents As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LPresents As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTNBatta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TDate As DevExpress.XtraEditors.LabelControl
End Class
