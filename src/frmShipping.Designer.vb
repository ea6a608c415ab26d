<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShipping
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
        Me.SName = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TInvoice = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SCity = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SPhone = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TCharges = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TDeliveryDetails = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TVerifiedby = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TIrncode = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TAckNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TOtherreferrence = New DevExpress.XtraEditors.TextEdit()
        Me.CMB_Shipping = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TDeliveryBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.AddressPage = New DevExpress.XtraTab.XtraTabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Distance = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TransDocDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.VehType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TransDocNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Transin = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Transporter = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TVehicle = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TransMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SPin = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TCity = New DevExpress.XtraEditors.TextEdit()
        Me.TStatecode = New DevExpress.XtraEditors.TextEdit()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TName = New DevExpress.XtraEditors.TextEdit()
        Me.TAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TPin = New DevExpress.XtraEditors.TextEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TGST = New DevExpress.XtraEditors.TextEdit()
        Me.TPhone = New DevExpress.XtraEditors.TextEdit()
        Me.TState = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.EWayBDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TEWayBill = New DevExpress.XtraEditors.TextEdit()
        Me.AckDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.SignedInvoice = New DevExpress.XtraEditors.TextEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SignedQR = New DevExpress.XtraEditors.TextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.BTN_Cancel = New System.Windows.Forms.Button()
        CType(Me.SName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDeliveryDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVerifiedby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIrncode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOtherreferrence.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMB_Shipping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDeliveryBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.AddressPage.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.Distance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransDocDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransDocNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transporter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVehicle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SPin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TStatecode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.EWayBDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEWayBill.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AckDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignedInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignedQR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SName
        '
        Me.SName.Location = New System.Drawing.Point(110, 23)
        Me.SName.Name = "SName"
        Me.SName.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SName.Properties.Appearance.Options.UseFont = True
        Me.SName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SName.Size = New System.Drawing.Size(304, 30)
        Me.SName.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 29)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Address 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SAddress1
        '
        Me.SAddress1.Location = New System.Drawing.Point(110, 56)
        Me.SAddress1.Name = "SAddress1"
        Me.SAddress1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SAddress1.Properties.Appearance.Options.UseFont = True
        Me.SAddress1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SAddress1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SAddress1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SAddress1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SAddress1.Size = New System.Drawing.Size(304, 30)
        Me.SAddress1.TabIndex = 1
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OK_Button.Location = New System.Drawing.Point(491, 567)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(182, 38)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'TInvoice
        '
        Me.TInvoice.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TInvoice.Dock = System.Windows.Forms.DockStyle.Top
        Me.TInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TInvoice.Font = New System.Drawing.Font("Arial Rounded MT Bold", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TInvoice.ForeColor = System.Drawing.Color.White
        Me.TInvoice.Location = New System.Drawing.Point(0, 0)
        Me.TInvoice.Name = "TInvoice"
        Me.TInvoice.Size = New System.Drawing.Size(872, 40)
        Me.TInvoice.TabIndex = 70
        Me.TInvoice.Text = "Shipping"
        Me.TInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 29)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "City && Pin"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SCity
        '
        Me.SCity.Location = New System.Drawing.Point(110, 122)
        Me.SCity.Name = "SCity"
        Me.SCity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SCity.Properties.Appearance.Options.UseFont = True
        Me.SCity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SCity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SCity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SCity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SCity.Size = New System.Drawing.Size(193, 30)
        Me.SCity.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 14)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Address 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SAddress2
        '
        Me.SAddress2.Location = New System.Drawing.Point(110, 89)
        Me.SAddress2.Name = "SAddress2"
        Me.SAddress2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SAddress2.Properties.Appearance.Options.UseFont = True
        Me.SAddress2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SAddress2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SAddress2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SAddress2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SAddress2.Size = New System.Drawing.Size(304, 30)
        Me.SAddress2.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 29)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Phone"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SPhone
        '
        Me.SPhone.Location = New System.Drawing.Point(110, 155)
        Me.SPhone.Name = "SPhone"
        Me.SPhone.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SPhone.Properties.Appearance.Options.UseFont = True
        Me.SPhone.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SPhone.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SPhone.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SPhone.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SPhone.Size = New System.Drawing.Size(304, 30)
        Me.SPhone.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 29)
        Me.Label6.TabIndex = 78
        Me.Label6.Text = "Charges"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TCharges
        '
        Me.TCharges.Location = New System.Drawing.Point(114, 23)
        Me.TCharges.Name = "TCharges"
        Me.TCharges.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TCharges.Properties.Appearance.Options.UseFont = True
        Me.TCharges.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TCharges.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCharges.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCharges.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCharges.Size = New System.Drawing.Size(304, 30)
        Me.TCharges.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 23)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "Delivery Person"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 23)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Delivery Details"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDeliveryDetails
        '
        Me.TDeliveryDetails.Location = New System.Drawing.Point(114, 88)
        Me.TDeliveryDetails.Name = "TDeliveryDetails"
        Me.TDeliveryDetails.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TDeliveryDetails.Properties.Appearance.Options.UseFont = True
        Me.TDeliveryDetails.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TDeliveryDetails.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TDeliveryDetails.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TDeliveryDetails.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TDeliveryDetails.Size = New System.Drawing.Size(304, 30)
        Me.TDeliveryDetails.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 159)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 18)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Verified By"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TVerifiedby
        '
        Me.TVerifiedby.Location = New System.Drawing.Point(115, 153)
        Me.TVerifiedby.Name = "TVerifiedby"
        Me.TVerifiedby.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TVerifiedby.Properties.Appearance.Options.UseFont = True
        Me.TVerifiedby.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TVerifiedby.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TVerifiedby.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TVerifiedby.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TVerifiedby.Size = New System.Drawing.Size(304, 30)
        Me.TVerifiedby.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "This is Shipping Bill?"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 29)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "IRN Code"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TIrncode
        '
        Me.TIrncode.Location = New System.Drawing.Point(120, 8)
        Me.TIrncode.Name = "TIrncode"
        Me.TIrncode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TIrncode.Properties.Appearance.Options.UseFont = True
        Me.TIrncode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TIrncode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TIrncode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TIrncode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TIrncode.Properties.ReadOnly = True
        Me.TIrncode.Size = New System.Drawing.Size(393, 30)
        Me.TIrncode.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 29)
        Me.Label14.TabIndex = 95
        Me.Label14.Text = "Ack No"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TAckNo
        '
        Me.TAckNo.Location = New System.Drawing.Point(120, 44)
        Me.TAckNo.Name = "TAckNo"
        Me.TAckNo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TAckNo.Properties.Appearance.Options.UseFont = True
        Me.TAckNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TAckNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TAckNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TAckNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TAckNo.Properties.ReadOnly = True
        Me.TAckNo.Size = New System.Drawing.Size(393, 30)
        Me.TAckNo.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 29)
        Me.Label15.TabIndex = 97
        Me.Label15.Text = "Other Referrence"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TOtherreferrence
        '
        Me.TOtherreferrence.Location = New System.Drawing.Point(114, 56)
        Me.TOtherreferrence.Name = "TOtherreferrence"
        Me.TOtherreferrence.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TOtherreferrence.Properties.Appearance.Options.UseFont = True
        Me.TOtherreferrence.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TOtherreferrence.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TOtherreferrence.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TOtherreferrence.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TOtherreferrence.Size = New System.Drawing.Size(304, 30)
        Me.TOtherreferrence.TabIndex = 1
        '
        'CMB_Shipping
        '
        Me.CMB_Shipping.EditValue = "NO"
        Me.CMB_Shipping.Location = New System.Drawing.Point(168, 43)
        Me.CMB_Shipping.Name = "CMB_Shipping"
        Me.CMB_Shipping.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CMB_Shipping.Properties.Appearance.Options.UseFont = True
        Me.CMB_Shipping.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMB_Shipping.Properties.Items.AddRange(New Object() {"E-INVOICE", "SHIPPING ONLY", "NO"})
        Me.CMB_Shipping.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMB_Shipping.Size = New System.Drawing.Size(352, 30)
        Me.CMB_Shipping.TabIndex = 98
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(21, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 29)
        Me.Label16.TabIndex = 99
        Me.Label16.Text = "Name"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDeliveryBy
        '
        Me.TDeliveryBy.Location = New System.Drawing.Point(114, 120)
        Me.TDeliveryBy.Name = "TDeliveryBy"
        Me.TDeliveryBy.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TDeliveryBy.Properties.Appearance.Options.UseFont = True
        Me.TDeliveryBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TDeliveryBy.Size = New System.Drawing.Size(304, 30)
        Me.TDeliveryBy.TabIndex = 3
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 79)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.AddressPage
        Me.XtraTabControl1.Size = New System.Drawing.Size(863, 487)
        Me.XtraTabControl1.TabIndex = 102
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.AddressPage, Me.XtraTabPage3})
        '
        'AddressPage
        '
        Me.AddressPage.Controls.Add(Me.Label36)
        Me.AddressPage.Controls.Add(Me.GroupControl4)
        Me.AddressPage.Controls.Add(Me.GroupControl3)
        Me.AddressPage.Controls.Add(Me.GroupControl2)
        Me.AddressPage.Controls.Add(Me.GroupControl1)
        Me.AddressPage.Name = "AddressPage"
        Me.AddressPage.Size = New System.Drawing.Size(857, 459)
        Me.AddressPage.Text = "Address"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 460)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 0)
        Me.Label36.TabIndex = 120
        Me.Label36.Text = "Message"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Distance)
        Me.GroupControl4.Controls.Add(Me.Label24)
        Me.GroupControl4.Controls.Add(Me.TransDocDate)
        Me.GroupControl4.Controls.Add(Me.Label23)
        Me.GroupControl4.Controls.Add(Me.Label22)
        Me.GroupControl4.Controls.Add(Me.VehType)
        Me.GroupControl4.Controls.Add(Me.TransDocNo)
        Me.GroupControl4.Controls.Add(Me.Label21)
        Me.GroupControl4.Controls.Add(Me.Label20)
        Me.GroupControl4.Controls.Add(Me.Transin)
        Me.GroupControl4.Controls.Add(Me.Label19)
        Me.GroupControl4.Controls.Add(Me.Transporter)
        Me.GroupControl4.Controls.Add(Me.Label18)
        Me.GroupControl4.Controls.Add(Me.TVehicle)
        Me.GroupControl4.Controls.Add(Me.Label9)
        Me.GroupControl4.Controls.Add(Me.TransMode)
        Me.GroupControl4.Location = New System.Drawing.Point(430, 201)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(424, 250)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "E-Way Details"
        '
        'Distance
        '
        Me.Distance.Location = New System.Drawing.Point(110, 85)
        Me.Distance.Name = "Distance"
        Me.Distance.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Distance.Properties.Appearance.Options.UseFont = True
        Me.Distance.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Distance.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Distance.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Distance.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Distance.Size = New System.Drawing.Size(113, 30)
        Me.Distance.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(-3, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(98, 29)
        Me.Label24.TabIndex = 115
        Me.Label24.Text = "Distance(in KM)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TransDocDate
        '
        Me.TransDocDate.Location = New System.Drawing.Point(110, 215)
        Me.TransDocDate.Name = "TransDocDate"
        Me.TransDocDate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TransDocDate.Properties.Appearance.Options.UseFont = True
        Me.TransDocDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TransDocDate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TransDocDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TransDocDate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TransDocDate.Size = New System.Drawing.Size(304, 30)
        Me.TransDocDate.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(-3, 216)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 29)
        Me.Label23.TabIndex = 114
        Me.Label23.Text = "Transport Document Date"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(-3, 118)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 29)
        Me.Label22.TabIndex = 113
        Me.Label22.Text = "Vehicle Type"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VehType
        '
        Me.VehType.EditValue = "Regular"
        Me.VehType.Location = New System.Drawing.Point(110, 117)
        Me.VehType.Name = "VehType"
        Me.VehType.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.VehType.Properties.Appearance.Options.UseFont = True
        Me.VehType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.VehType.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.VehType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.VehType.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.VehType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.VehType.Properties.Items.AddRange(New Object() {"Regular", "Over Dimensional Cargo"})
        Me.VehType.Size = New System.Drawing.Size(304, 30)
        Me.VehType.TabIndex = 4
        '
        'TransDocNo
        '
        Me.TransDocNo.Location = New System.Drawing.Point(110, 182)
        Me.TransDocNo.Name = "TransDocNo"
        Me.TransDocNo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TransDocNo.Properties.Appearance.Options.UseFont = True
        Me.TransDocNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TransDocNo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TransDocNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TransDocNo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TransDocNo.Size = New System.Drawing.Size(304, 30)
        Me.TransDocNo.TabIndex = 6
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(-3, 183)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 29)
        Me.Label21.TabIndex = 112
        Me.Label21.Text = "Transport Document No"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(200, 86)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(98, 29)
        Me.Label20.TabIndex = 111
        Me.Label20.Text = "Mode of Transaction"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Transin
        '
        Me.Transin.Location = New System.Drawing.Point(110, 21)
        Me.Transin.Name = "Transin"
        Me.Transin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Transin.Properties.Appearance.Options.UseFont = True
        Me.Transin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Transin.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Transin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Transin.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Transin.Size = New System.Drawing.Size(304, 30)
        Me.Transin.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(-3, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 29)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Transporter GSTIN/Transin"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Transporter
        '
        Me.Transporter.Location = New System.Drawing.Point(110, 53)
        Me.Transporter.Name = "Transporter"
        Me.Transporter.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Transporter.Properties.Appearance.Options.UseFont = True
        Me.Transporter.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.Transporter.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.Transporter.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.Transporter.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.Transporter.Size = New System.Drawing.Size(304, 30)
        Me.Transporter.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(-3, 54)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 29)
        Me.Label18.TabIndex = 109
        Me.Label18.Text = "Transporter"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TVehicle
        '
        Me.TVehicle.Location = New System.Drawing.Point(110, 150)
        Me.TVehicle.Name = "TVehicle"
        Me.TVehicle.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TVehicle.Properties.Appearance.Options.UseFont = True
        Me.TVehicle.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TVehicle.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TVehicle.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TVehicle.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TVehicle.Size = New System.Drawing.Size(304, 30)
        Me.TVehicle.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(-3, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 29)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "Vehicle No"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TransMode
        '
        Me.TransMode.EditValue = "1-Road"
        Me.TransMode.Location = New System.Drawing.Point(299, 85)
        Me.TransMode.Name = "TransMode"
        Me.TransMode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TransMode.Properties.Appearance.Options.UseFont = True
        Me.TransMode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TransMode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TransMode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TransMode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TransMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TransMode.Properties.Items.AddRange(New Object() {"1-Road", "2-Rail", "3-Air", "4-Ship"})
        Me.TransMode.Size = New System.Drawing.Size(115, 30)
        Me.TransMode.TabIndex = 3
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.TCharges)
        Me.GroupControl3.Controls.Add(Me.Label6)
        Me.GroupControl3.Controls.Add(Me.Label7)
        Me.GroupControl3.Controls.Add(Me.TDeliveryBy)
        Me.GroupControl3.Controls.Add(Me.TDeliveryDetails)
        Me.GroupControl3.Controls.Add(Me.Label15)
        Me.GroupControl3.Controls.Add(Me.Label8)
        Me.GroupControl3.Controls.Add(Me.TOtherreferrence)
        Me.GroupControl3.Controls.Add(Me.TVerifiedby)
        Me.GroupControl3.Controls.Add(Me.Label10)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 259)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(423, 192)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Delivery Details"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SName)
        Me.GroupControl2.Controls.Add(Me.SAddress2)
        Me.GroupControl2.Controls.Add(Me.SPin)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Controls.Add(Me.Label16)
        Me.GroupControl2.Controls.Add(Me.SCity)
        Me.GroupControl2.Controls.Add(Me.Label5)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.SAddress1)
        Me.GroupControl2.Controls.Add(Me.SPhone)
        Me.GroupControl2.Location = New System.Drawing.Point(430, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(424, 194)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Shipping Details"
        '
        'SPin
        '
        Me.SPin.Location = New System.Drawing.Point(307, 121)
        Me.SPin.Name = "SPin"
        Me.SPin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SPin.Properties.Appearance.Options.UseFont = True
        Me.SPin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SPin.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SPin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SPin.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SPin.Size = New System.Drawing.Size(107, 30)
        Me.SPin.TabIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label29)
        Me.GroupControl1.Controls.Add(Me.TCity)
        Me.GroupControl1.Controls.Add(Me.TStatecode)
        Me.GroupControl1.Controls.Add(Me.Label31)
        Me.GroupControl1.Controls.Add(Me.TAddress1)
        Me.GroupControl1.Controls.Add(Me.Label30)
        Me.GroupControl1.Controls.Add(Me.TName)
        Me.GroupControl1.Controls.Add(Me.TAddress2)
        Me.GroupControl1.Controls.Add(Me.Label32)
        Me.GroupControl1.Controls.Add(Me.TPin)
        Me.GroupControl1.Controls.Add(Me.Label33)
        Me.GroupControl1.Controls.Add(Me.Label34)
        Me.GroupControl1.Controls.Add(Me.TGST)
        Me.GroupControl1.Controls.Add(Me.TPhone)
        Me.GroupControl1.Controls.Add(Me.TState)
        Me.GroupControl1.Controls.Add(Me.Label35)
        Me.GroupControl1.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Edit", Nothing)})
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(423, 252)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Billing Details"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 29)
        Me.Label29.TabIndex = 110
        Me.Label29.Text = "Name"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TCity
        '
        Me.TCity.Location = New System.Drawing.Point(114, 118)
        Me.TCity.Name = "TCity"
        Me.TCity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TCity.Properties.Appearance.Options.UseFont = True
        Me.TCity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TCity.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TCity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TCity.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TCity.Properties.ReadOnly = True
        Me.TCity.Size = New System.Drawing.Size(176, 30)
        Me.TCity.TabIndex = 3
        '
        'TStatecode
        '
        Me.TStatecode.Location = New System.Drawing.Point(114, 215)
        Me.TStatecode.Name = "TStatecode"
        Me.TStatecode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TStatecode.Properties.Appearance.Options.UseFont = True
        Me.TStatecode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TStatecode.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TStatecode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TStatecode.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TStatecode.Properties.ReadOnly = True
        Me.TStatecode.Size = New System.Drawing.Size(65, 30)
        Me.TStatecode.TabIndex = 7
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(35, 93)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 14)
        Me.Label31.TabIndex = 107
        Me.Label31.Text = "Address 2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TAddress1
        '
        Me.TAddress1.Location = New System.Drawing.Point(114, 53)
        Me.TAddress1.Name = "TAddress1"
        Me.TAddress1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TAddress1.Properties.Appearance.Options.UseFont = True
        Me.TAddress1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TAddress1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TAddress1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TAddress1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TAddress1.Properties.ReadOnly = True
        Me.TAddress1.Size = New System.Drawing.Size(304, 30)
        Me.TAddress1.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 55)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(98, 29)
        Me.Label30.TabIndex = 106
        Me.Label30.Text = "Address 1"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TName
        '
        Me.TName.Location = New System.Drawing.Point(114, 20)
        Me.TName.Name = "TName"
        Me.TName.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TName.Properties.Appearance.Options.UseFont = True
        Me.TName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TName.Properties.ReadOnly = True
        Me.TName.Size = New System.Drawing.Size(304, 30)
        Me.TName.TabIndex = 0
        '
        'TAddress2
        '
        Me.TAddress2.Location = New System.Drawing.Point(114, 86)
        Me.TAddress2.Name = "TAddress2"
        Me.TAddress2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TAddress2.Properties.Appearance.Options.UseFont = True
        Me.TAddress2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TAddress2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TAddress2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TAddress2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TAddress2.Properties.ReadOnly = True
        Me.TAddress2.Size = New System.Drawing.Size(304, 30)
        Me.TAddress2.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 118)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 29)
        Me.Label32.TabIndex = 108
        Me.Label32.Text = "City && Pin"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TPin
        '
        Me.TPin.Location = New System.Drawing.Point(293, 117)
        Me.TPin.Name = "TPin"
        Me.TPin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TPin.Properties.Appearance.Options.UseFont = True
        Me.TPin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TPin.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TPin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TPin.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TPin.Properties.ReadOnly = True
        Me.TPin.Size = New System.Drawing.Size(125, 30)
        Me.TPin.TabIndex = 4
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(5, 150)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(98, 29)
        Me.Label33.TabIndex = 109
        Me.Label33.Text = "Phone"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(1, 183)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(98, 29)
        Me.Label34.TabIndex = 112
        Me.Label34.Text = "GST No"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TGST
        '
        Me.TGST.Location = New System.Drawing.Point(114, 183)
        Me.TGST.Name = "TGST"
        Me.TGST.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TGST.Properties.Appearance.Options.UseFont = True
        Me.TGST.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TGST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TGST.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TGST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TGST.Properties.ReadOnly = True
        Me.TGST.Size = New System.Drawing.Size(304, 30)
        Me.TGST.TabIndex = 6
        '
        'TPhone
        '
        Me.TPhone.Location = New System.Drawing.Point(114, 150)
        Me.TPhone.Name = "TPhone"
        Me.TPhone.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TPhone.Properties.Appearance.Options.UseFont = True
        Me.TPhone.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TPhone.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TPhone.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TPhone.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TPhone.Properties.ReadOnly = True
        Me.TPhone.Size = New System.Drawing.Size(304, 30)
        Me.TPhone.TabIndex = 5
        '
        'TState
        '
        Me.TState.Location = New System.Drawing.Point(185, 216)
        Me.TState.Name = "TState"
        Me.TState.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TState.Properties.Appearance.Options.UseFont = True
        Me.TState.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TState.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TState.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TState.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TState.Properties.Items.AddRange(New Object() {"Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chhattisgarh", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jharkhand", "Karnataka", "Kerala", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.TState.Properties.ReadOnly = True
        Me.TState.Size = New System.Drawing.Size(233, 30)
        Me.TState.TabIndex = 8
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(1, 215)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(98, 29)
        Me.Label35.TabIndex = 114
        Me.Label35.Text = "State"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.Label25)
        Me.XtraTabPage3.Controls.Add(Me.EWayBDate)
        Me.XtraTabPage3.Controls.Add(Me.Label12)
        Me.XtraTabPage3.Controls.Add(Me.TEWayBill)
        Me.XtraTabPage3.Controls.Add(Me.AckDate)
        Me.XtraTabPage3.Controls.Add(Me.Label28)
        Me.XtraTabPage3.Controls.Add(Me.SignedInvoice)
        Me.XtraTabPage3.Controls.Add(Me.Label26)
        Me.XtraTabPage3.Controls.Add(Me.SignedQR)
        Me.XtraTabPage3.Controls.Add(Me.Label27)
        Me.XtraTabPage3.Controls.Add(Me.TIrncode)
        Me.XtraTabPage3.Controls.Add(Me.Label13)
        Me.XtraTabPage3.Controls.Add(Me.TAckNo)
        Me.XtraTabPage3.Controls.Add(Me.Label14)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(857, 494)
        Me.XtraTabPage3.Text = "E-Invoice"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 188)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 29)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "E-Way Valid Upto"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EWayBDate
        '
        Me.EWayBDate.Location = New System.Drawing.Point(119, 188)
        Me.EWayBDate.Name = "EWayBDate"
        Me.EWayBDate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.EWayBDate.Properties.Appearance.Options.UseFont = True
        Me.EWayBDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.EWayBDate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.EWayBDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.EWayBDate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.EWayBDate.Properties.ReadOnly = True
        Me.EWayBDate.Size = New System.Drawing.Size(394, 30)
        Me.EWayBDate.TabIndex = 102
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 222)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 29)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "E-Way Bill No"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TEWayBill
        '
        Me.TEWayBill.Location = New System.Drawing.Point(119, 222)
        Me.TEWayBill.Name = "TEWayBill"
        Me.TEWayBill.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TEWayBill.Properties.Appearance.Options.UseFont = True
        Me.TEWayBill.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.TEWayBill.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.TEWayBill.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TEWayBill.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TEWayBill.Properties.ReadOnly = True
        Me.TEWayBill.Size = New System.Drawing.Size(394, 30)
        Me.TEWayBill.TabIndex = 103
        '
        'AckDate
        '
        Me.AckDate.Location = New System.Drawing.Point(120, 152)
        Me.AckDate.Name = "AckDate"
        Me.AckDate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.AckDate.Properties.Appearance.Options.UseFont = True
        Me.AckDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.AckDate.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.AckDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.AckDate.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.AckDate.Properties.ReadOnly = True
        Me.AckDate.Size = New System.Drawing.Size(393, 30)
        Me.AckDate.TabIndex = 100
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 152)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 29)
        Me.Label28.TabIndex = 101
        Me.Label28.Text = "Ack Date"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SignedInvoice
        '
        Me.SignedInvoice.Location = New System.Drawing.Point(120, 80)
        Me.SignedInvoice.Name = "SignedInvoice"
        Me.SignedInvoice.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SignedInvoice.Properties.Appearance.Options.UseFont = True
        Me.SignedInvoice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SignedInvoice.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SignedInvoice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SignedInvoice.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SignedInvoice.Properties.ReadOnly = True
        Me.SignedInvoice.Size = New System.Drawing.Size(393, 30)
        Me.SignedInvoice.TabIndex = 2
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(7, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(98, 29)
        Me.Label26.TabIndex = 98
        Me.Label26.Text = "Signed Invoice"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SignedQR
        '
        Me.SignedQR.Location = New System.Drawing.Point(120, 116)
        Me.SignedQR.Name = "SignedQR"
        Me.SignedQR.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.SignedQR.Properties.Appearance.Options.UseFont = True
        Me.SignedQR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Green
        Me.SignedQR.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.SignedQR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SignedQR.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.SignedQR.Properties.ReadOnly = True
        Me.SignedQR.Size = New System.Drawing.Size(393, 30)
        Me.SignedQR.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 116)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 29)
        Me.Label27.TabIndex = 99
        Me.Label27.Text = "Signed QR"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BTN_Cancel
        '
        Me.BTN_Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BTN_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BTN_Cancel.Location = New System.Drawing.Point(679, 567)
        Me.BTN_Cancel.Name = "BTN_Cancel"
        Me.BTN_Cancel.Size = New System.Drawing.Size(182, 38)
        Me.BTN_Cancel.TabIndex = 103
        Me.BTN_Cancel.Text = "Cancel"
        '
        'frmShipping
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(872, 608)
        Me.Controls.Add(Me.BTN_Cancel)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.CMB_Shipping)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TInvoice)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShipping"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Shipping"
        Me.TopMost = True
        CType(Me.SName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDeliveryDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVerifiedby.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIrncode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOtherreferrence.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMB_Shipping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDeliveryBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.AddressPage.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.Distance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransDocDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransDocNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transporter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVehicle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.SPin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TStatecode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.EWayBDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEWayBill.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AckDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignedInvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignedQR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Public WithEvents TInvoice As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TCharges As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TDeliveryDetails As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TVerifiedby As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TIrncode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TAckNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TOtherreferrence As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMB_Shipping As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TDeliveryBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents AddressPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SignedInvoice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents SignedQR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents AckDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents SPin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TStatecode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TGST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TPin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Distance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TransDocDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents VehType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TransDocNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Transin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Transporter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TVehicle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TransMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents EWayBDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TEWayBill As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Cancel As System.Windows.Forms.Button
End Class
