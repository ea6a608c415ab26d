<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccount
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
        Me.Panel3 = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New DevExpress.XtraEditors.PanelControl()
        Me.Parenttxt = New System.Windows.Forms.ComboBox()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.P2 = New DevExpress.XtraEditors.PanelControl()
        Me.Shortnametxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.P1 = New DevExpress.XtraEditors.PanelControl()
        Me.Nametxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.Panel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P2.SuspendLayout()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Appearance.BackColor = System.Drawing.Color.White
        Me.Panel3.Appearance.Options.UseBackColor = True
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.P2)
        Me.Panel3.Controls.Add(Me.P1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(5, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(356, 154)
        Me.Panel3.TabIndex = 6
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.Red
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 123)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(352, 29)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'OK_Button
        '
        Me.OK_Button.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Appearance.ForeColor = System.Drawing.Color.Green
        Me.OK_Button.Appearance.Options.UseFont = True
        Me.OK_Button.Appearance.Options.UseForeColor = True
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(170, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.Appearance.Options.UseFont = True
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(179, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(170, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Delete"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Panel2.Controls.Add(Me.Parenttxt)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel2.Size = New System.Drawing.Size(352, 30)
        Me.Panel2.TabIndex = 9
        '
        'Parenttxt
        '
        Me.Parenttxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Parenttxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Parenttxt.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Parenttxt.FormattingEnabled = True
        Me.Parenttxt.Items.AddRange(New Object() {"INCOME", "EXPENSES", "BANK", "ASSET", "LIABILITIES", "CASH", "CAPITAL ACCOUNT"})
        Me.Parenttxt.Location = New System.Drawing.Point(105, 2)
        Me.Parenttxt.Name = "Parenttxt"
        Me.Parenttxt.Size = New System.Drawing.Size(245, 26)
        Me.Parenttxt.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 26)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Group name"
        '
        'P2
        '
        Me.P2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.P2.Controls.Add(Me.Shortnametxt)
        Me.P2.Controls.Add(Me.Label3)
        Me.P2.Dock = System.Windows.Forms.DockStyle.Top
        Me.P2.Location = New System.Drawing.Point(2, 32)
        Me.P2.Name = "P2"
        Me.P2.Padding = New System.Windows.Forms.Padding(2)
        Me.P2.Size = New System.Drawing.Size(352, 30)
        Me.P2.TabIndex = 8
        '
        'Shortnametxt
        '
        Me.Shortnametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shortnametxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Shortnametxt.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shortnametxt.Location = New System.Drawing.Point(105, 2)
        Me.Shortnametxt.Name = "Shortnametxt"
        Me.Shortnametxt.Size = New System.Drawing.Size(245, 26)
        Me.Shortnametxt.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 26)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Code"
        '
        'P1
        '
        Me.P1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.P1.Controls.Add(Me.Nametxt)
        Me.P1.Controls.Add(Me.Label1)
        Me.P1.Dock = System.Windows.Forms.DockStyle.Top
        Me.P1.Location = New System.Drawing.Point(2, 2)
        Me.P1.Name = "P1"
        Me.P1.Padding = New System.Windows.Forms.Padding(2)
        Me.P1.Size = New System.Drawing.Size(352, 30)
        Me.P1.TabIndex = 6
        '
        'Nametxt
        '
        Me.Nametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nametxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nametxt.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nametxt.Location = New System.Drawing.Point(105, 2)
        Me.Nametxt.Name = "Nametxt"
        Me.Nametxt.Size = New System.Drawing.Size(245, 26)
        Me.Nametxt.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Name"
        '
        'frmAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 164)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAccount"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Account"
        CType(Me.Panel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P2.ResumeLayout(False)
        Me.P2.PerformLayout()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents P1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Nametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents P2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Shortnametxt As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Parenttxt As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
