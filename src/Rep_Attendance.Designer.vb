<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rep_Attendance
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rep_Attendance))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Print_BTN = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Excel_BTN = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BTN_Monthsalary = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTNIncrement = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Customers_BTN = New System.Windows.Forms.Button()
        Me.CPanel = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SlateGray
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Print_BTN)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Excel_BTN)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.BTN_Monthsalary)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BTNIncrement)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Customers_BTN)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(94, 503)
        Me.Panel1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 399)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 1)
        Me.Label4.TabIndex = 26
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Print_BTN
        '
        Me.Print_BTN.AutoSize = True
        Me.Print_BTN.Dock = System.Windows.Forms.DockStyle.Top
        Me.Print_BTN.FlatAppearance.BorderSize = 0
        Me.Print_BTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Print_BTN.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_BTN.ForeColor = System.Drawing.Color.White
        Me.Print_BTN.Image = My.Resources.Resources.reportopen
        Me.Print_BTN.Location = New System.Drawing.Point(0, 329)
        Me.Print_BTN.Name = "Print_BTN"
        Me.Print_BTN.Size = New System.Drawing.Size(94, 70)
        Me.Print_BTN.TabIndex = 25
        Me.Print_BTN.Text = "Preview"
        Me.Print_BTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Print_BTN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Print_BTN.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 328)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 1)
        Me.Label1.TabIndex = 24
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Excel_BTN
        '
        Me.Excel_BTN.AutoSize = True
        Me.Excel_BTN.Dock = System.Windows.Forms.DockStyle.Top
        Me.Excel_BTN.FlatAppearance.BorderSize = 0
        Me.Excel_BTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Excel_BTN.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Excel_BTN.ForeColor = System.Drawing.Color.White
        Me.Excel_BTN.Image = CType(resources.GetObject("Excel_BTN.Image"), System.Drawing.Image)
        Me.Excel_BTN.Location = New System.Drawing.Point(0, 258)
        Me.Excel_BTN.Name = "Excel_BTN"
        Me.Excel_BTN.Size = New System.Drawing.Size(94, 70)
        Me.Excel_BTN.TabIndex = 23
        Me.Excel_BTN.Text = "Excel"
        Me.Excel_BTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Excel_BTN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Excel_BTN.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 257)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 1)
        Me.Label5.TabIndex = 22
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BTN_Monthsalary
        '
        Me.BTN_Monthsalary.AutoSize = True
        Me.BTN_Monthsalary.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_Monthsalary.FlatAppearance.BorderSize = 0
        Me.BTN_Monthsalary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Monthsalary.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Monthsalary.ForeColor = System.Drawing.Color.White
        Me.BTN_Monthsalary.Image = CType(resources.GetObject("BTN_Monthsalary.Image"), System.Drawing.Image)
        Me.BTN_Monthsalary.Location = New System.Drawing.Point(0, 172)
        Me.BTN_Monthsalary.Name = "BTN_Monthsalary"
        Me.BTN_Monthsalary.Size = New System.Drawing.Size(94, 85)
        Me.BTN_Monthsalary.TabIndex = 21
        Me.BTN_Monthsalary.Text = "Month Salary"
        Me.BTN_Monthsalary.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Monthsalary.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTN_Monthsalary.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 171)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 1)
        Me.Label2.TabIndex = 20
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BTNIncrement
        '
        Me.BTNIncrement.AutoSize = True
        Me.BTNIncrement.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTNIncrement.FlatAppearance.BorderSize = 0
        Me.BTNIncrement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNIncrement.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNIncrement.ForeColor = System.Drawing.Color.White
        Me.BTNIncrement.Image = CType(resources.GetObject("BTNIncrement.Image"), System.Drawing.Image)
        Me.BTNIncrement.Location = New System.Drawing.Point(0, 86)
        Me.BTNIncrement.Name = "BTNIncrement"
        Me.BTNIncrement.Size = New System.Drawing.Size(94, 85)
        Me.BTNIncrement.TabIndex = 19
        Me.BTNIncrement.Text = "Increment"
        Me.BTNIncrement.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTNIncrement.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTNIncrement.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 85)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 1)
        Me.Label3.TabIndex = 18
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Customers_BTN
        '
        Me.Customers_BTN.AutoSize = True
        Me.Customers_BTN.Dock = System.Windows.Forms.DockStyle.Top
        Me.Customers_BTN.FlatAppearance.BorderSize = 0
        Me.Customers_BTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Customers_BTN.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Customers_BTN.ForeColor = System.Drawing.Color.White
        Me.Customers_BTN.Image = CType(resources.GetObject("Customers_BTN.Image"), System.Drawing.Image)
        Me.Customers_BTN.Location = New System.Drawing.Point(0, 0)
        Me.Customers_BTN.Name = "Customers_BTN"
        Me.Customers_BTN.Size = New System.Drawing.Size(94, 85)
        Me.Customers_BTN.TabIndex = 7
        Me.Customers_BTN.Text = "Attendance"
        Me.Customers_BTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Customers_BTN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Customers_BTN.UseVisualStyleBackColor = True
        '
        'CPanel
        '
        Me.CPanel.BackColor = System.Drawing.Color.White
        Me.CPanel.BackgroundImage = CType(resources.GetObject("CPanel.BackgroundImage"), System.Drawing.Image)
        Me.CPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CPanel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPanel.Location = New System.Drawing.Point(94, 10)
        Me.CPanel.Name = "CPanel"
        Me.CPanel.Size = New System.Drawing.Size(800, 503)
        Me.CPanel.TabIndex = 2
        '
        'Rep_Attendance
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(904, 523)
        Me.Controls.Add(Me.CPanel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rep_Attendance"
        Me.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Customers_BTN As System.Windows.Forms.Button
    Friend WithEvents CPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BTNIncrement As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BTN_Monthsalary As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Print_BTN As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Excel_BTN As System.Windows.Forms.Button
End Class
