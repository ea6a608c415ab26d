<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderdetails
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
        Me.TSample = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.TXerox = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.TOtherDetails = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.TSalesman = New DevExpress.XtraEditors.TextEdit()
        Me.OK_Button = New DevExpress.XtraEditors.SimpleButton()
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TSample.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXerox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOtherDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSalesman.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 18)
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sample Details"
        Me.Label1.Name = "Label1"
        '
        'TSample
        '
        Me.TSample.Location = New System.Drawing.Point(110, 15)
        Me.TSample.Size = New System.Drawing.Size(280, 20)
        Me.TSample.TabIndex = 1
        Me.TSample.Name = "TSample"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 50)
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Xerox"
        Me.Label2.Name = "Label2"
        '
        'TXerox
        '
        Me.TXerox.Location = New System.Drawing.Point(110, 47)
        Me.TXerox.Size = New System.Drawing.Size(280, 20)
        Me.TXerox.TabIndex = 3
        Me.TXerox.Name = "TXerox"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(14, 82)
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Other Details"
        Me.Label3.Name = "Label3"
        '
        'TOtherDetails
        '
        Me.TOtherDetails.Location = New System.Drawing.Point(110, 79)
        Me.TOtherDetails.Size = New System.Drawing.Size(280, 20)
        Me.TOtherDetails.TabIndex = 5
        Me.TOtherDetails.Name = "TOtherDetails"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(14, 114)
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Salesman (F5)"
        Me.Label4.Name = "Label4"
        '
        'TSalesman
        '
        Me.TSalesman.Location = New System.Drawing.Point(110, 111)
        Me.TSalesman.Size = New System.Drawing.Size(280, 20)
        Me.TSalesman.TabIndex = 7
        Me.TSalesman.Name = "TSalesman"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(220, 148)
        Me.OK_Button.Size = New System.Drawing.Size(80, 28)
        Me.OK_Button.TabIndex = 8
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(310, 148)
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 28)
        Me.Cancel_Button.TabIndex = 9
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'frmOrderdetails
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 190)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.TSalesman)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TOtherDetails)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXerox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TSample)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmOrderdetails"
        Me.Text = "Order Details"
        CType(Me.TSample.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXerox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOtherDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSalesman.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents TSample As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents TXerox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents TOtherDetails As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents TSalesman As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
End Class
