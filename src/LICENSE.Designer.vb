<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LICENSE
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
        Me.LabelName = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.Codetxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Keytxt = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Activate = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.Codetxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Keytxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelName
        '
        Me.LabelName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelName.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelName.Location = New System.Drawing.Point(12, 12)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(420, 19)
        Me.LabelName.TabIndex = 0
        Me.LabelName.Text = "Activate"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "System Code"
        '
        'Codetxt
        '
        Me.Codetxt.Location = New System.Drawing.Point(100, 45)
        Me.Codetxt.Name = "Codetxt"
        Me.Codetxt.Properties.ReadOnly = True
        Me.Codetxt.Size = New System.Drawing.Size(332, 20)
        Me.Codetxt.TabIndex = 2
        Me.Codetxt.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Licence Key"
        '
        'Keytxt
        '
        Me.Keytxt.Location = New System.Drawing.Point(100, 77)
        Me.Keytxt.Name = "Keytxt"
        Me.Keytxt.Size = New System.Drawing.Size(332, 20)
        Me.Keytxt.TabIndex = 4
        '
        'BTN_Activate
        '
        Me.BTN_Activate.Location = New System.Drawing.Point(246, 112)
        Me.BTN_Activate.Name = "BTN_Activate"
        Me.BTN_Activate.Size = New System.Drawing.Size(90, 28)
        Me.BTN_Activate.TabIndex = 5
        Me.BTN_Activate.Text = "Activate"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(342, 112)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(90, 28)
        Me.Cancel_Button.TabIndex = 6
        Me.Cancel_Button.Text = "Cancel"
        '
        'LICENSE
        '
        Me.AcceptButton = Me.BTN_Activate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(446, 152)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.BTN_Activate)
        Me.Controls.Add(Me.Keytxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Codetxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LICENSE"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LICENSE"
        CType(Me.Codetxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Keytxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents LabelName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Codetxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Keytxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Activate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
