<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class INCREMENTform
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
        Me.AccountTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.Amounttxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.Reasontxt = New DevExpress.XtraEditors.TextEdit()
        Me.BTN_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_Delete = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.AccountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amounttxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reasontxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 18)
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Account"
        Me.Label1.Name = "Label1"
        '
        'AccountTxt
        '
        Me.AccountTxt.Location = New System.Drawing.Point(100, 15)
        Me.AccountTxt.Size = New System.Drawing.Size(260, 20)
        Me.AccountTxt.TabIndex = 1
        Me.AccountTxt.Name = "AccountTxt"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 50)
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Date"
        Me.Label2.Name = "Label2"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(100, 47)
        Me.DateTimePicker1.Size = New System.Drawing.Size(140, 20)
        Me.DateTimePicker1.TabIndex = 3
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(14, 82)
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Amount"
        Me.Label3.Name = "Label3"
        '
        'Amounttxt
        '
        Me.Amounttxt.Location = New System.Drawing.Point(100, 79)
        Me.Amounttxt.Size = New System.Drawing.Size(140, 20)
        Me.Amounttxt.TabIndex = 5
        Me.Amounttxt.Name = "Amounttxt"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(14, 114)
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Reason"
        Me.Label4.Name = "Label4"
        '
        'Reasontxt
        '
        Me.Reasontxt.Location = New System.Drawing.Point(100, 111)
        Me.Reasontxt.Size = New System.Drawing.Size(260, 20)
        Me.Reasontxt.TabIndex = 7
        Me.Reasontxt.Name = "Reasontxt"
        '
        'BTN_Save
        '
        Me.BTN_Save.Location = New System.Drawing.Point(100, 148)
        Me.BTN_Save.Size = New System.Drawing.Size(80, 28)
        Me.BTN_Save.TabIndex = 8
        Me.BTN_Save.Text = "Save"
        Me.BTN_Save.Name = "BTN_Save"
        '
        'BTN_Delete
        '
        Me.BTN_Delete.Location = New System.Drawing.Point(190, 148)
        Me.BTN_Delete.Size = New System.Drawing.Size(80, 28)
        Me.BTN_Delete.TabIndex = 9
        Me.BTN_Delete.Text = "Delete"
        Me.BTN_Delete.Visible = False
        Me.BTN_Delete.Name = "BTN_Delete"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(280, 148)
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 28)
        Me.Cancel_Button.TabIndex = 10
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'INCREMENTform
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.CancelButton = Me.Cancel_Button
        Me.KeyPreview = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 190)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.BTN_Delete)
        Me.Controls.Add(Me.BTN_Save)
        Me.Controls.Add(Me.Reasontxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Amounttxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AccountTxt)
        Me.Controls.Add(Me.Label1)
        Me.Name = "INCREMENTform"
        Me.Text = "Increment"
        CType(Me.AccountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amounttxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reasontxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents AccountTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Amounttxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Reasontxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
