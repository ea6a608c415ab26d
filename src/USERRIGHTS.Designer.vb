<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class USERRIGHTS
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PANEL = New DevExpress.XtraEditors.PanelControl()
        Me.REPORTID = New System.Windows.Forms.Label()
        Me.BTN_OK = New System.Windows.Forms.Button()
        Me.BTN_CANCEL = New System.Windows.Forms.Button()
        Me.BILLLBL = New System.Windows.Forms.Label()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.TXTUSERTYPE = New System.Windows.Forms.ComboBox()
        Me.Panel12 = New DevExpress.XtraEditors.PanelControl()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuplicateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PANEL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANEL.SuspendLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Panel12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL
        '
        Me.PANEL.Controls.Add(Me.REPORTID)
        Me.PANEL.Controls.Add(Me.BTN_OK)
        Me.PANEL.Controls.Add(Me.BTN_CANCEL)
        Me.PANEL.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL.Location = New System.Drawing.Point(2, 478)
        Me.PANEL.Name = "PANEL"
        Me.PANEL.Size = New System.Drawing.Size(594, 36)
        Me.PANEL.TabIndex = 32
        '
        'REPORTID
        '
        Me.REPORTID.BackColor = System.Drawing.Color.Transparent
        Me.REPORTID.Dock = System.Windows.Forms.DockStyle.Left
        Me.REPORTID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.REPORTID.ForeColor = System.Drawing.Color.Black
        Me.REPORTID.Location = New System.Drawing.Point(2, 2)
        Me.REPORTID.Name = "REPORTID"
        Me.REPORTID.Size = New System.Drawing.Size(87, 32)
        Me.REPORTID.TabIndex = 4
        Me.REPORTID.Text = "NAME"
        Me.REPORTID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_OK
        '
        Me.BTN_OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_OK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_OK.ForeColor = System.Drawing.Color.Black
        Me.BTN_OK.Location = New System.Drawing.Point(365, 3)
        Me.BTN_OK.Name = "BTN_OK"
        Me.BTN_OK.Size = New System.Drawing.Size(111, 30)
        Me.BTN_OK.TabIndex = 3
        Me.BTN_OK.Text = "&OK"
        '
        'BTN_CANCEL
        '
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTN_CANCEL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_CANCEL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_CANCEL.ForeColor = System.Drawing.Color.Black
        Me.BTN_CANCEL.Location = New System.Drawing.Point(482, 3)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.Size = New System.Drawing.Size(108, 30)
        Me.BTN_CANCEL.TabIndex = 2
        Me.BTN_CANCEL.Text = "&CANCEL"
        '
        'BILLLBL
        '
        Me.BILLLBL.BackColor = System.Drawing.Color.Transparent
        Me.BILLLBL.Dock = System.Windows.Forms.DockStyle.Left
        Me.BILLLBL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BILLLBL.ForeColor = System.Drawing.Color.Black
        Me.BILLLBL.Location = New System.Drawing.Point(2, 2)
        Me.BILLLBL.Name = "BILLLBL"
        Me.BILLLBL.Size = New System.Drawing.Size(87, 31)
        Me.BILLLBL.TabIndex = 2
        Me.BILLLBL.Text = "USER TYPE"
        Me.BILLLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.TXTUSERTYPE)
        Me.Panel1.Controls.Add(Me.BILLLBL)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(594, 35)
        Me.Panel1.TabIndex = 12
        '
        'TXTUSERTYPE
        '
        Me.TXTUSERTYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TXTUSERTYPE.FormattingEnabled = True
        Me.TXTUSERTYPE.Items.AddRange(New Object() {"ADMIN", "MANAGER", "CASHIER", "CHIT", "TAG", "BILLING"})
        Me.TXTUSERTYPE.Location = New System.Drawing.Point(82, 4)
        Me.TXTUSERTYPE.Name = "TXTUSERTYPE"
        Me.TXTUSERTYPE.Size = New System.Drawing.Size(508, 24)
        Me.TXTUSERTYPE.TabIndex = 20
        '
        'Panel12
        '
        Me.Panel12.Appearance.BackColor = System.Drawing.Color.White
        Me.Panel12.Appearance.Options.UseBackColor = True
        Me.Panel12.Controls.Add(Me.TreeView1)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(2, 37)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(594, 441)
        Me.Panel12.TabIndex = 33
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.LightYellow
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(2, 2)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(590, 437)
        Me.TreeView1.TabIndex = 18
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RenameToolStripMenuItem, Me.DuplicateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 48)
        '
        'RenameToolStripMenuItem
        '
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        Me.RenameToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.RenameToolStripMenuItem.Text = "Rename"
        '
        'DuplicateToolStripMenuItem
        '
        Me.DuplicateToolStripMenuItem.Name = "DuplicateToolStripMenuItem"
        Me.DuplicateToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.DuplicateToolStripMenuItem.Text = "Duplicate"
        '
        'USERRIGHTS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Stretch
        Me.BackgroundImageStore = My.Resources.Resources.mnuback
        Me.ClientSize = New System.Drawing.Size(598, 516)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.PANEL)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "USERRIGHTS"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PANEL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANEL.ResumeLayout(False)
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Panel12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PANEL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    Friend WithEvents BTN_CANCEL As System.Windows.Forms.Button
    Friend WithEvents BILLLBL As System.Windows.Forms.Label
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REPORTID As System.Windows.Forms.Label
    Friend WithEvents TXTUSERTYPE As System.Windows.Forms.ComboBox
End Class
