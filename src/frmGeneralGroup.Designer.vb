<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeneralGroup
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

        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupList = New System.Windows.Forms.ListBox()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Groupnametxt = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.Groupnametxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 12)
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Groups"
        Me.Label1.Name = "Label1"
        '
        'GroupList
        '
        Me.GroupList.Location = New System.Drawing.Point(14, 30)
        Me.GroupList.Size = New System.Drawing.Size(300, 160)
        Me.GroupList.TabIndex = 1
        Me.GroupList.Name = "GroupList"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 202)
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "New Group"
        Me.Label2.Name = "Label2"
        '
        'Groupnametxt
        '
        Me.Groupnametxt.Location = New System.Drawing.Point(100, 199)
        Me.Groupnametxt.Size = New System.Drawing.Size(214, 20)
        Me.Groupnametxt.TabIndex = 3
        Me.Groupnametxt.Name = "Groupnametxt"
        '
        'BTN_Save
        '
        Me.BTN_Save.Location = New System.Drawing.Point(144, 232)
        Me.BTN_Save.Size = New System.Drawing.Size(80, 28)
        Me.BTN_Save.TabIndex = 4
        Me.BTN_Save.Text = "Save"
        Me.BTN_Save.Name = "BTN_Save"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(234, 232)
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 28)
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'frmGeneralGroup
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AcceptButton = Me.BTN_Save
        Me.CancelButton = Me.Cancel_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 274)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.BTN_Save)
        Me.Controls.Add(Me.Groupnametxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupList)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmGeneralGroup"
        Me.Text = "New Group"
        CType(Me.Groupnametxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupList As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Groupnametxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
