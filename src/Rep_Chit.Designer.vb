<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rep_Chit
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rep_Chit))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Print_BTN = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Excel_BTN = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BTN_Report = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTN_Group = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_CHITMembers = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BTN_Chitreceipt = New System.Windows.Forms.Button()
        Me.CPanel = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SlateGray
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Print_BTN)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Excel_BTN)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.BTN_Report)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BTN_Group)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BTN_CHITMembers)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.BTN_Chitreceipt)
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
        Me.Label4.Location = New System.Drawing.Point(0, 485)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 1)
        Me.Label4.TabIndex = 32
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
        Me.Print_BTN.Location = New System.Drawing.Point(0, 415)
        Me.Print_BTN.Name = "Print_BTN"
        Me.Print_BTN.Size = New System.Drawing.Size(94, 70)
        Me.Print_BTN.TabIndex = 31
        Me.Print_BTN.Text = "Preview"
        Me.Print_BTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Print_BTN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Print_BTN.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 414)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 1)
        Me.Label5.TabIndex = 30
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.Excel_BTN.Location = New System.Drawing.Point(0, 344)
        Me.Excel_BTN.Name = "Excel_BTN"
        Me.Excel_BTN.Size = New System.Drawing.Size(94, 70)
        Me.Excel_BTN.TabIndex = 29
        Me.Excel_BTN.Text = "Excel"
        Me.Excel_BTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Excel_BTN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Excel_BTN.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, 343)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 1)
        Me.Label6.TabIndex = 28
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BTN_Report
        '
        Me.BTN_Report.AutoSize = True
        Me.BTN_Report.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_Report.FlatAppearance.BorderSize = 0
        Me.BTN_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Report.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Report.ForeColor = System.Drawing.Color.White
        Me.BTN_Report.Image = CType(resources.GetObject("BTN_Report.Image"), System.Drawing.Image)
        Me.BTN_Report.Location = New System.Drawing.Point(0, 258)
        Me.BTN_Report.Name = "BTN_Report"
        Me.BTN_Report.Size = New System.Drawing.Size(94, 85)
        Me.BTN_Report.TabIndex = 27
        Me.BTN_Report.Text = "Report"
        Me.BTN_Report.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Report.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTN_Report.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 257)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 1)
        Me.Label1.TabIndex = 24
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BTN_Group
        '
        Me.BTN_Group.AutoSize = True
        Me.BTN_Group.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_Group.FlatAppearance.BorderSize = 0
        Me.BTN_Group.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Group.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Group.ForeColor = System.Drawing.Color.White
        Me.BTN_Group.Image = CType(resources.GetObject("BTN_Group.Image"), System.Drawing.Image)
        Me.BTN_Group.Location = New System.Drawing.Point(0, 172)
        Me.BTN_Group.Name = "BTN_Group"
        Me.BTN_Group.Size = New System.Drawing.Size(94, 85)
        Me.BTN_Group.TabIndex = 21
        Me.BTN_Group.Text = "CHIT Group"
        Me.BTN_Group.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Group.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTN_Group.UseVisualStyleBackColor = True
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
        'BTN_CHITMembers
        '
        Me.BTN_CHITMembers.AutoSize = True
        Me.BTN_CHITMembers.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_CHITMembers.FlatAppearance.BorderSize = 0
        Me.BTN_CHITMembers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_CHITMembers.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_CHITMembers.ForeColor = System.Drawing.Color.White
        Me.BTN_CHITMembers.Image = CType(resources.GetObject("BTN_CHITMembers.Image"), System.Drawing.Image)
        Me.BTN_CHITMembers.Location = New System.Drawing.Point(0, 86)
        Me.BTN_CHITMembers.Name = "BTN_CHITMembers"
        Me.BTN_CHITMembers.Size = New System.Drawing.Size(94, 85)
        Me.BTN_CHITMembers.TabIndex = 19
        Me.BTN_CHITMembers.Text = "CHIT Members"
        Me.BTN_CHITMembers.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_CHITMembers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTN_CHITMembers.UseVisualStyleBackColor = True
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
        'BTN_Chitreceipt
        '
        Me.BTN_Chitreceipt.AutoSize = True
        Me.BTN_Chitreceipt.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTN_Chitreceipt.FlatAppearance.BorderSize = 0
        Me.BTN_Chitreceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Chitreceipt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Chitreceipt.ForeColor = System.Drawing.Color.White
        Me.BTN_Chitreceipt.Image = CType(resources.GetObject("BTN_Chitreceipt.Image"), System.Drawing.Image)
        Me.BTN_Chitreceipt.Location = New System.Drawing.Point(0, 0)
        Me.BTN_Chitreceipt.Name = "BTN_Chitreceipt"
        Me.BTN_Chitreceipt.Size = New System.Drawing.Size(94, 85)
        Me.BTN_Chitreceipt.TabIndex = 7
        Me.BTN_Chitreceipt.Text = "CHIT Receipt"
        Me.BTN_Chitreceipt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Chitreceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BTN_Chitreceipt.UseVisualStyleBackColor = True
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
        'Rep_Chit
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(904, 523)
        Me.Controls.Add(Me.CPanel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rep_Chit"
        Me.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Torlarel Chit"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Chitreceipt As System.Windows.Forms.Button
    Friend WithEvents CPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BTN_CHITMembers As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BTN_Group As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Print_BTN As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Excel_BTN As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BTN_Report As System.Windows.Forms.Button
End Class
