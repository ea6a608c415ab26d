<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Message_Box
    Inherits DevExpress.XtraEditors.XtraDialogForm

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
        Me.OK = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.No = New DevExpress.XtraEditors.SimpleButton()
        Me.Delete = New DevExpress.XtraEditors.SimpleButton()
        Me.Yes = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtBOX = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TxtBOX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK
        '
        Me.OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK.Dock = System.Windows.Forms.DockStyle.Left
        Me.OK.Location = New System.Drawing.Point(2, 2)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(50, 24)
        Me.OK.TabIndex = 1
        Me.OK.Text = "OK"
        Me.OK.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.No)
        Me.Panel1.Controls.Add(Me.Delete)
        Me.Panel1.Controls.Add(Me.Yes)
        Me.Panel1.Controls.Add(Me.Cancel)
        Me.Panel1.Controls.Add(Me.OK)
        Me.Panel1.Location = New System.Drawing.Point(115, 113)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(257, 28)
        Me.Panel1.TabIndex = 3
        '
        'No
        '
        Me.No.DialogResult = System.Windows.Forms.DialogResult.No
        Me.No.Dock = System.Windows.Forms.DockStyle.Fill
        Me.No.Location = New System.Drawing.Point(203, 2)
        Me.No.Name = "No"
        Me.No.Size = New System.Drawing.Size(52, 24)
        Me.No.TabIndex = 7
        Me.No.Text = "No"
        Me.No.Visible = False
        '
        'Delete
        '
        Me.Delete.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Delete.Dock = System.Windows.Forms.DockStyle.Left
        Me.Delete.Location = New System.Drawing.Point(154, 2)
        Me.Delete.Name = "Delete"
        Me.Delete.Size = New System.Drawing.Size(49, 24)
        Me.Delete.TabIndex = 6
        Me.Delete.Text = "Delete"
        Me.Delete.Visible = False
        '
        'Yes
        '
        Me.Yes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Yes.Dock = System.Windows.Forms.DockStyle.Left
        Me.Yes.Location = New System.Drawing.Point(105, 2)
        Me.Yes.Name = "Yes"
        Me.Yes.Size = New System.Drawing.Size(49, 24)
        Me.Yes.TabIndex = 4
        Me.Yes.Text = "Yes"
        Me.Yes.Visible = False
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Dock = System.Windows.Forms.DockStyle.Left
        Me.Cancel.Location = New System.Drawing.Point(52, 2)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(53, 24)
        Me.Cancel.TabIndex = 3
        Me.Cancel.Text = "Cancel"
        Me.Cancel.Visible = False
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'TxtBOX
        '
        Me.TxtBOX.Location = New System.Drawing.Point(4, 67)
        Me.TxtBOX.Name = "TxtBOX"
        Me.TxtBOX.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBOX.Properties.Appearance.Options.UseFont = True
        Me.TxtBOX.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TxtBOX.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBOX.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TxtBOX.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TxtBOX.Properties.AppearanceFocused.Options.UseFont = True
        Me.TxtBOX.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TxtBOX.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TxtBOX.Size = New System.Drawing.Size(371, 32)
        Me.TxtBOX.TabIndex = 5
        '
        'Message_Combo_Box
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(378, 153)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtBOX)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Message_Combo_Box"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Message_Box"
        Me.TopMost = True
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.TxtBOX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Yes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents No As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtBOX As DevExpress.XtraEditors.ComboBoxEdit

End Class
