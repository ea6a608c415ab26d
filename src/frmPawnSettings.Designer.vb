<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPawnSettings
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PAWN_INTEREST = New DevExpress.XtraEditors.TextEdit()
        Me.Label20 = New DevExpress.XtraEditors.LabelControl()
        Me.PAWN_RETURN_MONTH = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PAWN_RATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PAWN_INTEREST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAWN_RETURN_MONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAWN_RATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 118)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'PAWN_INTEREST
        '
        Me.PAWN_INTEREST.EnterMoveNextControl = True
        Me.PAWN_INTEREST.Location = New System.Drawing.Point(258, 4)
        Me.PAWN_INTEREST.Name = "PAWN_INTEREST"
        Me.PAWN_INTEREST.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.PAWN_INTEREST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAWN_INTEREST.Properties.Appearance.Options.UseBackColor = True
        Me.PAWN_INTEREST.Properties.Appearance.Options.UseFont = True
        Me.PAWN_INTEREST.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PAWN_INTEREST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAWN_INTEREST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PAWN_INTEREST.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PAWN_INTEREST.Properties.AppearanceFocused.Options.UseFont = True
        Me.PAWN_INTEREST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PAWN_INTEREST.Size = New System.Drawing.Size(170, 26)
        Me.PAWN_INTEREST.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(5, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(154, 16)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Pawn monthly Interest (%)"
        '
        'PAWN_RETURN_MONTH
        '
        Me.PAWN_RETURN_MONTH.EnterMoveNextControl = True
        Me.PAWN_RETURN_MONTH.Location = New System.Drawing.Point(258, 36)
        Me.PAWN_RETURN_MONTH.Name = "PAWN_RETURN_MONTH"
        Me.PAWN_RETURN_MONTH.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.PAWN_RETURN_MONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAWN_RETURN_MONTH.Properties.Appearance.Options.UseBackColor = True
        Me.PAWN_RETURN_MONTH.Properties.Appearance.Options.UseFont = True
        Me.PAWN_RETURN_MONTH.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PAWN_RETURN_MONTH.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAWN_RETURN_MONTH.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PAWN_RETURN_MONTH.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PAWN_RETURN_MONTH.Properties.AppearanceFocused.Options.UseFont = True
        Me.PAWN_RETURN_MONTH.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PAWN_RETURN_MONTH.Size = New System.Drawing.Size(170, 26)
        Me.PAWN_RETURN_MONTH.TabIndex = 15
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Location = New System.Drawing.Point(5, 39)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(219, 16)
        Me.LabelControl2.TabIndex = 16
        Me.LabelControl2.Text = "Pawn Duration of Return(No of Month)"
        '
        'PAWN_RATE
        '
        Me.PAWN_RATE.EnterMoveNextControl = True
        Me.PAWN_RATE.Location = New System.Drawing.Point(258, 71)
        Me.PAWN_RATE.Name = "PAWN_RATE"
        Me.PAWN_RATE.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.PAWN_RATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAWN_RATE.Properties.Appearance.Options.UseBackColor = True
        Me.PAWN_RATE.Properties.Appearance.Options.UseFont = True
        Me.PAWN_RATE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.PAWN_RATE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAWN_RATE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.PAWN_RATE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PAWN_RATE.Properties.AppearanceFocused.Options.UseFont = True
        Me.PAWN_RATE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.PAWN_RATE.Size = New System.Drawing.Size(170, 26)
        Me.PAWN_RATE.TabIndex = 17
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(5, 74)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(247, 16)
        Me.LabelControl3.TabIndex = 18
        Me.LabelControl3.Text = "Pawn  Loan Rate per gram (Amount/Gram)"
        '
        'frmPawnSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 159)
        Me.Controls.Add(Me.PAWN_RATE)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.PAWN_RETURN_MONTH)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.PAWN_INTEREST)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPawnSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pawn Settings"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PAWN_INTEREST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAWN_RETURN_MONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAWN_RATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PAWN_INTEREST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PAWN_RETURN_MONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PAWN_RATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl

End Class
