<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.lblOptionName = New System.Windows.Forms.Label()
        Me.lblSeparator = New System.Windows.Forms.Label()
        Me.tabEmailNotification = New System.Windows.Forms.TabPage()
        Me.chkEnableEmailNotifications = New System.Windows.Forms.CheckBox()
        Me.lblSMTPServerName = New System.Windows.Forms.Label()
        Me.txtSMTPServerName = New System.Windows.Forms.TextBox()
        Me.txtFromAddress = New System.Windows.Forms.TextBox()
        Me.txtToAddress = New System.Windows.Forms.TextBox()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.lblFromAdrs = New System.Windows.Forms.Label()
        Me.lblToAddress = New System.Windows.Forms.Label()
        Me.lblSubject = New System.Windows.Forms.Label()
        Me.btnSendTestEmail = New System.Windows.Forms.Button()
        Me.tabRG900RFID = New System.Windows.Forms.TabPage()
        Me.lblRG900SerialNumber = New System.Windows.Forms.Label()
        Me.cboRG900SerialNumber = New System.Windows.Forms.ComboBox()
        Me.lblRG900Power = New System.Windows.Forms.Label()
        Me.txtRG900Power = New System.Windows.Forms.TextBox()
        Me.lblRG900PowerUoM = New System.Windows.Forms.Label()
        Me.tabShifts = New System.Windows.Forms.TabPage()
        Me.lblShift1StartTime = New System.Windows.Forms.Label()
        Me.dtpShift1StartTime = New System.Windows.Forms.DateTimePicker()
        Me.lblShift2StartTime = New System.Windows.Forms.Label()
        Me.dtpShift2StartTime = New System.Windows.Forms.DateTimePicker()
        Me.lblShift3StartTime = New System.Windows.Forms.Label()
        Me.dtpShift3StartTime = New System.Windows.Forms.DateTimePicker()
        Me.tabTagData = New System.Windows.Forms.TabPage()
        Me.txtStationId = New System.Windows.Forms.TextBox()
        Me.txtPlantCode = New System.Windows.Forms.TextBox()
        Me.lblStationId = New System.Windows.Forms.Label()
        Me.lblPlantCode = New System.Windows.Forms.Label()
        Me.cboFilterValue = New System.Windows.Forms.ComboBox()
        Me.lblFilterValue = New System.Windows.Forms.Label()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.cbEnableVerboseLogging = New System.Windows.Forms.CheckBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblHostIPAdrs = New System.Windows.Forms.Label()
        Me.txtHostIPAdrs = New System.Windows.Forms.TextBox()
        Me.txtStationName = New System.Windows.Forms.TextBox()
        Me.lblStationName = New System.Windows.Forms.Label()
        Me.tbcOptions = New System.Windows.Forms.TabControl()
        Me.tabDatabase = New System.Windows.Forms.TabPage()
        Me.chkEnableOracle = New System.Windows.Forms.CheckBox()
        Me.cbEnableVerboseLogging1 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtOracleConnection = New System.Windows.Forms.TextBox()
        Me.btnTestOracleConnection = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSQLConnectionString = New System.Windows.Forms.TextBox()
        Me.btnSQLTest = New System.Windows.Forms.Button()
        Me.tabSecurity = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblCurrentPassword = New System.Windows.Forms.Label()
        Me.btnSetNewPassword = New System.Windows.Forms.Button()
        Me.txtNewPassword2 = New System.Windows.Forms.TextBox()
        Me.lblNewPassword2 = New System.Windows.Forms.Label()
        Me.txtNewPassword1 = New System.Windows.Forms.TextBox()
        Me.lblNewPassword1 = New System.Windows.Forms.Label()
        Me.txtCurrentPassword = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtPassword2Current = New System.Windows.Forms.TextBox()
        Me.txtPassword2New1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPassword2New2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSetNewPassword2 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.tlpMenu = New System.Windows.Forms.TableLayoutPanel()
        Me.btnTagData = New System.Windows.Forms.Button()
        Me.btnDatabase = New System.Windows.Forms.Button()
        Me.btnSecurity = New System.Windows.Forms.Button()
        Me.btnRG900RFID = New System.Windows.Forms.Button()
        Me.btnGeneral = New System.Windows.Forms.Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSelectCommand = New System.Windows.Forms.TextBox()
        Me.oskbOptions = New NorthernApex.OnScreenKeyboardButton()
        Me.tabEmailNotification.SuspendLayout()
        Me.tabRG900RFID.SuspendLayout()
        Me.tabShifts.SuspendLayout()
        Me.tabTagData.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.tbcOptions.SuspendLayout()
        Me.tabDatabase.SuspendLayout()
        Me.tabSecurity.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tlpMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblOptionName
        '
        Me.lblOptionName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOptionName.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lblOptionName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionName.Location = New System.Drawing.Point(186, 12)
        Me.lblOptionName.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOptionName.Name = "lblOptionName"
        Me.lblOptionName.Size = New System.Drawing.Size(587, 24)
        Me.lblOptionName.TabIndex = 1
        Me.lblOptionName.Text = "<Option Title Set at Run-Time>"
        '
        'lblSeparator
        '
        Me.lblSeparator.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSeparator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeparator.Location = New System.Drawing.Point(185, 424)
        Me.lblSeparator.Name = "lblSeparator"
        Me.lblSeparator.Size = New System.Drawing.Size(588, 2)
        Me.lblSeparator.TabIndex = 3
        '
        'tabEmailNotification
        '
        Me.tabEmailNotification.Controls.Add(Me.chkEnableEmailNotifications)
        Me.tabEmailNotification.Controls.Add(Me.lblSMTPServerName)
        Me.tabEmailNotification.Controls.Add(Me.txtSMTPServerName)
        Me.tabEmailNotification.Controls.Add(Me.txtFromAddress)
        Me.tabEmailNotification.Controls.Add(Me.txtToAddress)
        Me.tabEmailNotification.Controls.Add(Me.txtSubject)
        Me.tabEmailNotification.Controls.Add(Me.lblFromAdrs)
        Me.tabEmailNotification.Controls.Add(Me.lblToAddress)
        Me.tabEmailNotification.Controls.Add(Me.lblSubject)
        Me.tabEmailNotification.Controls.Add(Me.btnSendTestEmail)
        Me.tabEmailNotification.Location = New System.Drawing.Point(4, 5)
        Me.tabEmailNotification.Name = "tabEmailNotification"
        Me.tabEmailNotification.Size = New System.Drawing.Size(580, 370)
        Me.tabEmailNotification.TabIndex = 6
        Me.tabEmailNotification.Text = "Email Notification"
        Me.tabEmailNotification.UseVisualStyleBackColor = True
        '
        'chkEnableEmailNotifications
        '
        Me.chkEnableEmailNotifications.AutoSize = True
        Me.chkEnableEmailNotifications.Location = New System.Drawing.Point(12, 18)
        Me.chkEnableEmailNotifications.Name = "chkEnableEmailNotifications"
        Me.chkEnableEmailNotifications.Size = New System.Drawing.Size(151, 17)
        Me.chkEnableEmailNotifications.TabIndex = 0
        Me.chkEnableEmailNotifications.Text = "&Enable E-mail Notifications"
        Me.chkEnableEmailNotifications.UseVisualStyleBackColor = True
        '
        'lblSMTPServerName
        '
        Me.lblSMTPServerName.AutoSize = True
        Me.lblSMTPServerName.Location = New System.Drawing.Point(28, 45)
        Me.lblSMTPServerName.Name = "lblSMTPServerName"
        Me.lblSMTPServerName.Size = New System.Drawing.Size(102, 13)
        Me.lblSMTPServerName.TabIndex = 1
        Me.lblSMTPServerName.Text = "&SMTP Server Name"
        '
        'txtSMTPServerName
        '
        Me.txtSMTPServerName.Location = New System.Drawing.Point(31, 63)
        Me.txtSMTPServerName.Name = "txtSMTPServerName"
        Me.txtSMTPServerName.Size = New System.Drawing.Size(316, 20)
        Me.txtSMTPServerName.TabIndex = 2
        '
        'txtFromAddress
        '
        Me.txtFromAddress.Location = New System.Drawing.Point(31, 107)
        Me.txtFromAddress.Name = "txtFromAddress"
        Me.txtFromAddress.Size = New System.Drawing.Size(316, 20)
        Me.txtFromAddress.TabIndex = 4
        '
        'txtToAddress
        '
        Me.txtToAddress.Location = New System.Drawing.Point(31, 151)
        Me.txtToAddress.Name = "txtToAddress"
        Me.txtToAddress.Size = New System.Drawing.Size(316, 20)
        Me.txtToAddress.TabIndex = 6
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(31, 195)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(316, 20)
        Me.txtSubject.TabIndex = 8
        '
        'lblFromAdrs
        '
        Me.lblFromAdrs.AutoSize = True
        Me.lblFromAdrs.Location = New System.Drawing.Point(28, 89)
        Me.lblFromAdrs.Name = "lblFromAdrs"
        Me.lblFromAdrs.Size = New System.Drawing.Size(74, 13)
        Me.lblFromAdrs.TabIndex = 3
        Me.lblFromAdrs.Text = "&From Address:"
        '
        'lblToAddress
        '
        Me.lblToAddress.AutoSize = True
        Me.lblToAddress.Location = New System.Drawing.Point(28, 133)
        Me.lblToAddress.Name = "lblToAddress"
        Me.lblToAddress.Size = New System.Drawing.Size(64, 13)
        Me.lblToAddress.TabIndex = 5
        Me.lblToAddress.Text = "&To Address:"
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = True
        Me.lblSubject.Location = New System.Drawing.Point(28, 177)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(46, 13)
        Me.lblSubject.TabIndex = 7
        Me.lblSubject.Text = "S&ubject:"
        '
        'btnSendTestEmail
        '
        Me.btnSendTestEmail.Location = New System.Drawing.Point(31, 230)
        Me.btnSendTestEmail.Name = "btnSendTestEmail"
        Me.btnSendTestEmail.Size = New System.Drawing.Size(107, 23)
        Me.btnSendTestEmail.TabIndex = 9
        Me.btnSendTestEmail.Text = "Send Test E-mail"
        Me.btnSendTestEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSendTestEmail.UseVisualStyleBackColor = True
        '
        'tabRG900RFID
        '
        Me.tabRG900RFID.Controls.Add(Me.lblRG900SerialNumber)
        Me.tabRG900RFID.Controls.Add(Me.cboRG900SerialNumber)
        Me.tabRG900RFID.Controls.Add(Me.lblRG900Power)
        Me.tabRG900RFID.Controls.Add(Me.txtRG900Power)
        Me.tabRG900RFID.Controls.Add(Me.lblRG900PowerUoM)
        Me.tabRG900RFID.Location = New System.Drawing.Point(4, 5)
        Me.tabRG900RFID.Name = "tabRG900RFID"
        Me.tabRG900RFID.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRG900RFID.Size = New System.Drawing.Size(580, 370)
        Me.tabRG900RFID.TabIndex = 4
        Me.tabRG900RFID.Text = "RG900 RFID"
        Me.tabRG900RFID.UseVisualStyleBackColor = True
        '
        'lblRG900SerialNumber
        '
        Me.lblRG900SerialNumber.AutoSize = True
        Me.lblRG900SerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRG900SerialNumber.Location = New System.Drawing.Point(98, 21)
        Me.lblRG900SerialNumber.Name = "lblRG900SerialNumber"
        Me.lblRG900SerialNumber.Size = New System.Drawing.Size(92, 24)
        Me.lblRG900SerialNumber.TabIndex = 0
        Me.lblRG900SerialNumber.Text = "RG900 Id:"
        '
        'cboRG900SerialNumber
        '
        Me.cboRG900SerialNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRG900SerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRG900SerialNumber.FormattingEnabled = True
        Me.cboRG900SerialNumber.Location = New System.Drawing.Point(196, 18)
        Me.cboRG900SerialNumber.Name = "cboRG900SerialNumber"
        Me.cboRG900SerialNumber.Size = New System.Drawing.Size(155, 32)
        Me.cboRG900SerialNumber.TabIndex = 1
        '
        'lblRG900Power
        '
        Me.lblRG900Power.AutoSize = True
        Me.lblRG900Power.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRG900Power.Location = New System.Drawing.Point(136, 71)
        Me.lblRG900Power.Name = "lblRG900Power"
        Me.lblRG900Power.Size = New System.Drawing.Size(69, 24)
        Me.lblRG900Power.TabIndex = 2
        Me.lblRG900Power.Text = "Power:"
        '
        'txtRG900Power
        '
        Me.txtRG900Power.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRG900Power.Location = New System.Drawing.Point(211, 68)
        Me.txtRG900Power.Name = "txtRG900Power"
        Me.txtRG900Power.Size = New System.Drawing.Size(57, 29)
        Me.txtRG900Power.TabIndex = 3
        '
        'lblRG900PowerUoM
        '
        Me.lblRG900PowerUoM.AutoSize = True
        Me.lblRG900PowerUoM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRG900PowerUoM.Location = New System.Drawing.Point(274, 71)
        Me.lblRG900PowerUoM.Name = "lblRG900PowerUoM"
        Me.lblRG900PowerUoM.Size = New System.Drawing.Size(49, 24)
        Me.lblRG900PowerUoM.TabIndex = 7
        Me.lblRG900PowerUoM.Text = "dBm"
        '
        'tabShifts
        '
        Me.tabShifts.Controls.Add(Me.lblShift1StartTime)
        Me.tabShifts.Controls.Add(Me.dtpShift1StartTime)
        Me.tabShifts.Controls.Add(Me.lblShift2StartTime)
        Me.tabShifts.Controls.Add(Me.dtpShift2StartTime)
        Me.tabShifts.Controls.Add(Me.lblShift3StartTime)
        Me.tabShifts.Controls.Add(Me.dtpShift3StartTime)
        Me.tabShifts.Location = New System.Drawing.Point(4, 5)
        Me.tabShifts.Name = "tabShifts"
        Me.tabShifts.Padding = New System.Windows.Forms.Padding(3)
        Me.tabShifts.Size = New System.Drawing.Size(580, 370)
        Me.tabShifts.TabIndex = 0
        Me.tabShifts.Text = "Shifts"
        Me.tabShifts.UseVisualStyleBackColor = True
        '
        'lblShift1StartTime
        '
        Me.lblShift1StartTime.AutoSize = True
        Me.lblShift1StartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift1StartTime.Location = New System.Drawing.Point(113, 134)
        Me.lblShift1StartTime.Name = "lblShift1StartTime"
        Me.lblShift1StartTime.Size = New System.Drawing.Size(106, 24)
        Me.lblShift1StartTime.TabIndex = 0
        Me.lblShift1StartTime.Text = "Shift 1 Start:"
        '
        'dtpShift1StartTime
        '
        Me.dtpShift1StartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpShift1StartTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpShift1StartTime.Location = New System.Drawing.Point(225, 130)
        Me.dtpShift1StartTime.Name = "dtpShift1StartTime"
        Me.dtpShift1StartTime.ShowUpDown = True
        Me.dtpShift1StartTime.Size = New System.Drawing.Size(133, 29)
        Me.dtpShift1StartTime.TabIndex = 1
        Me.dtpShift1StartTime.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'lblShift2StartTime
        '
        Me.lblShift2StartTime.AutoSize = True
        Me.lblShift2StartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift2StartTime.Location = New System.Drawing.Point(113, 169)
        Me.lblShift2StartTime.Name = "lblShift2StartTime"
        Me.lblShift2StartTime.Size = New System.Drawing.Size(106, 24)
        Me.lblShift2StartTime.TabIndex = 2
        Me.lblShift2StartTime.Text = "Shift 2 Start:"
        '
        'dtpShift2StartTime
        '
        Me.dtpShift2StartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpShift2StartTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpShift2StartTime.Location = New System.Drawing.Point(225, 165)
        Me.dtpShift2StartTime.Name = "dtpShift2StartTime"
        Me.dtpShift2StartTime.ShowUpDown = True
        Me.dtpShift2StartTime.Size = New System.Drawing.Size(133, 29)
        Me.dtpShift2StartTime.TabIndex = 3
        Me.dtpShift2StartTime.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'lblShift3StartTime
        '
        Me.lblShift3StartTime.AutoSize = True
        Me.lblShift3StartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift3StartTime.Location = New System.Drawing.Point(113, 204)
        Me.lblShift3StartTime.Name = "lblShift3StartTime"
        Me.lblShift3StartTime.Size = New System.Drawing.Size(106, 24)
        Me.lblShift3StartTime.TabIndex = 4
        Me.lblShift3StartTime.Text = "Shift 3 Start:"
        '
        'dtpShift3StartTime
        '
        Me.dtpShift3StartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpShift3StartTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpShift3StartTime.Location = New System.Drawing.Point(225, 200)
        Me.dtpShift3StartTime.Name = "dtpShift3StartTime"
        Me.dtpShift3StartTime.ShowUpDown = True
        Me.dtpShift3StartTime.Size = New System.Drawing.Size(133, 29)
        Me.dtpShift3StartTime.TabIndex = 5
        Me.dtpShift3StartTime.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'tabTagData
        '
        Me.tabTagData.Controls.Add(Me.txtStationId)
        Me.tabTagData.Controls.Add(Me.txtPlantCode)
        Me.tabTagData.Controls.Add(Me.lblStationId)
        Me.tabTagData.Controls.Add(Me.lblPlantCode)
        Me.tabTagData.Controls.Add(Me.cboFilterValue)
        Me.tabTagData.Controls.Add(Me.lblFilterValue)
        Me.tabTagData.Location = New System.Drawing.Point(4, 5)
        Me.tabTagData.Name = "tabTagData"
        Me.tabTagData.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTagData.Size = New System.Drawing.Size(580, 370)
        Me.tabTagData.TabIndex = 3
        Me.tabTagData.Text = "Tag Data"
        Me.tabTagData.UseVisualStyleBackColor = True
        '
        'txtStationId
        '
        Me.txtStationId.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStationId.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStationId.Location = New System.Drawing.Point(231, 75)
        Me.txtStationId.Name = "txtStationId"
        Me.txtStationId.Size = New System.Drawing.Size(168, 29)
        Me.txtStationId.TabIndex = 9
        '
        'txtPlantCode
        '
        Me.txtPlantCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlantCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlantCode.Location = New System.Drawing.Point(231, 40)
        Me.txtPlantCode.Name = "txtPlantCode"
        Me.txtPlantCode.Size = New System.Drawing.Size(168, 29)
        Me.txtPlantCode.TabIndex = 7
        '
        'lblStationId
        '
        Me.lblStationId.AutoSize = True
        Me.lblStationId.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStationId.Location = New System.Drawing.Point(134, 78)
        Me.lblStationId.Name = "lblStationId"
        Me.lblStationId.Size = New System.Drawing.Size(91, 24)
        Me.lblStationId.TabIndex = 8
        Me.lblStationId.Text = "&Station Id:"
        '
        'lblPlantCode
        '
        Me.lblPlantCode.AutoSize = True
        Me.lblPlantCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlantCode.Location = New System.Drawing.Point(118, 43)
        Me.lblPlantCode.Name = "lblPlantCode"
        Me.lblPlantCode.Size = New System.Drawing.Size(107, 24)
        Me.lblPlantCode.TabIndex = 6
        Me.lblPlantCode.Text = "Plant Code:"
        '
        'cboFilterValue
        '
        Me.cboFilterValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilterValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilterValue.FormattingEnabled = True
        Me.cboFilterValue.Location = New System.Drawing.Point(231, 126)
        Me.cboFilterValue.Name = "cboFilterValue"
        Me.cboFilterValue.Size = New System.Drawing.Size(197, 32)
        Me.cboFilterValue.TabIndex = 1
        Me.cboFilterValue.Visible = False
        '
        'lblFilterValue
        '
        Me.lblFilterValue.AutoSize = True
        Me.lblFilterValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilterValue.Location = New System.Drawing.Point(115, 129)
        Me.lblFilterValue.Name = "lblFilterValue"
        Me.lblFilterValue.Size = New System.Drawing.Size(110, 24)
        Me.lblFilterValue.TabIndex = 0
        Me.lblFilterValue.Text = "Filter Value:"
        Me.lblFilterValue.Visible = False
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.cbEnableVerboseLogging)
        Me.tabGeneral.Controls.Add(Me.lblHostIPAdrs)
        Me.tabGeneral.Controls.Add(Me.txtHostIPAdrs)
        Me.tabGeneral.Controls.Add(Me.txtStationName)
        Me.tabGeneral.Controls.Add(Me.lblStationName)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 5)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeneral.Size = New System.Drawing.Size(580, 370)
        Me.tabGeneral.TabIndex = 2
        Me.tabGeneral.Text = "General"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'cbEnableVerboseLogging
        '
        Me.cbEnableVerboseLogging.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbEnableVerboseLogging.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbEnableVerboseLogging.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEnableVerboseLogging.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbEnableVerboseLogging.ImageIndex = 1
        Me.cbEnableVerboseLogging.ImageList = Me.ImageList1
        Me.cbEnableVerboseLogging.Location = New System.Drawing.Point(109, 148)
        Me.cbEnableVerboseLogging.Name = "cbEnableVerboseLogging"
        Me.cbEnableVerboseLogging.Size = New System.Drawing.Size(270, 49)
        Me.cbEnableVerboseLogging.TabIndex = 11
        Me.cbEnableVerboseLogging.Text = "Enable Verbose Logging"
        Me.cbEnableVerboseLogging.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEnableVerboseLogging.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cbEnableVerboseLogging.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check2.png")
        Me.ImageList1.Images.SetKeyName(1, "delete2.png")
        '
        'lblHostIPAdrs
        '
        Me.lblHostIPAdrs.AutoSize = True
        Me.lblHostIPAdrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHostIPAdrs.Location = New System.Drawing.Point(6, 14)
        Me.lblHostIPAdrs.Name = "lblHostIPAdrs"
        Me.lblHostIPAdrs.Size = New System.Drawing.Size(149, 24)
        Me.lblHostIPAdrs.TabIndex = 0
        Me.lblHostIPAdrs.Text = "Host IP Address:"
        '
        'txtHostIPAdrs
        '
        Me.txtHostIPAdrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHostIPAdrs.Location = New System.Drawing.Point(161, 11)
        Me.txtHostIPAdrs.Name = "txtHostIPAdrs"
        Me.txtHostIPAdrs.Size = New System.Drawing.Size(310, 29)
        Me.txtHostIPAdrs.TabIndex = 1
        '
        'txtStationName
        '
        Me.txtStationName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStationName.Location = New System.Drawing.Point(161, 63)
        Me.txtStationName.Name = "txtStationName"
        Me.txtStationName.Size = New System.Drawing.Size(256, 29)
        Me.txtStationName.TabIndex = 3
        '
        'lblStationName
        '
        Me.lblStationName.AutoSize = True
        Me.lblStationName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStationName.Location = New System.Drawing.Point(28, 63)
        Me.lblStationName.Name = "lblStationName"
        Me.lblStationName.Size = New System.Drawing.Size(127, 24)
        Me.lblStationName.TabIndex = 2
        Me.lblStationName.Text = "Station &Name:"
        '
        'tbcOptions
        '
        Me.tbcOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbcOptions.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tbcOptions.Controls.Add(Me.tabGeneral)
        Me.tbcOptions.Controls.Add(Me.tabTagData)
        Me.tbcOptions.Controls.Add(Me.tabShifts)
        Me.tbcOptions.Controls.Add(Me.tabRG900RFID)
        Me.tbcOptions.Controls.Add(Me.tabEmailNotification)
        Me.tbcOptions.Controls.Add(Me.tabDatabase)
        Me.tbcOptions.Controls.Add(Me.tabSecurity)
        Me.tbcOptions.ItemSize = New System.Drawing.Size(0, 1)
        Me.tbcOptions.Location = New System.Drawing.Point(185, 42)
        Me.tbcOptions.Name = "tbcOptions"
        Me.tbcOptions.SelectedIndex = 0
        Me.tbcOptions.Size = New System.Drawing.Size(588, 379)
        Me.tbcOptions.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tbcOptions.TabIndex = 6
        Me.tbcOptions.TabStop = False
        '
        'tabDatabase
        '
        Me.tabDatabase.Controls.Add(Me.txtSelectCommand)
        Me.tabDatabase.Controls.Add(Me.Label1)
        Me.tabDatabase.Controls.Add(Me.chkEnableOracle)
        Me.tabDatabase.Controls.Add(Me.cbEnableVerboseLogging1)
        Me.tabDatabase.Controls.Add(Me.Label7)
        Me.tabDatabase.Controls.Add(Me.txtOracleConnection)
        Me.tabDatabase.Controls.Add(Me.btnTestOracleConnection)
        Me.tabDatabase.Controls.Add(Me.Label3)
        Me.tabDatabase.Controls.Add(Me.txtSQLConnectionString)
        Me.tabDatabase.Controls.Add(Me.btnSQLTest)
        Me.tabDatabase.Location = New System.Drawing.Point(4, 5)
        Me.tabDatabase.Name = "tabDatabase"
        Me.tabDatabase.Size = New System.Drawing.Size(580, 370)
        Me.tabDatabase.TabIndex = 7
        Me.tabDatabase.Text = "SQL Database"
        Me.tabDatabase.UseVisualStyleBackColor = True
        '
        'chkEnableOracle
        '
        Me.chkEnableOracle.AutoSize = True
        Me.chkEnableOracle.Location = New System.Drawing.Point(17, 109)
        Me.chkEnableOracle.Name = "chkEnableOracle"
        Me.chkEnableOracle.Size = New System.Drawing.Size(150, 17)
        Me.chkEnableOracle.TabIndex = 13
        Me.chkEnableOracle.Text = "Enable Oracle Connection"
        Me.chkEnableOracle.UseVisualStyleBackColor = True
        '
        'cbEnableVerboseLogging1
        '
        Me.cbEnableVerboseLogging1.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbEnableVerboseLogging1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbEnableVerboseLogging1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEnableVerboseLogging1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbEnableVerboseLogging1.ImageIndex = 1
        Me.cbEnableVerboseLogging1.ImageList = Me.ImageList1
        Me.cbEnableVerboseLogging1.Location = New System.Drawing.Point(129, 308)
        Me.cbEnableVerboseLogging1.Name = "cbEnableVerboseLogging1"
        Me.cbEnableVerboseLogging1.Size = New System.Drawing.Size(270, 49)
        Me.cbEnableVerboseLogging1.TabIndex = 12
        Me.cbEnableVerboseLogging1.Text = "Enable Verbose Logging"
        Me.cbEnableVerboseLogging1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEnableVerboseLogging1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cbEnableVerboseLogging1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Oracle Connection String:"
        '
        'txtOracleConnection
        '
        Me.txtOracleConnection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOracleConnection.Location = New System.Drawing.Point(17, 148)
        Me.txtOracleConnection.Name = "txtOracleConnection"
        Me.txtOracleConnection.Size = New System.Drawing.Size(532, 20)
        Me.txtOracleConnection.TabIndex = 8
        '
        'btnTestOracleConnection
        '
        Me.btnTestOracleConnection.Location = New System.Drawing.Point(17, 174)
        Me.btnTestOracleConnection.Name = "btnTestOracleConnection"
        Me.btnTestOracleConnection.Size = New System.Drawing.Size(148, 23)
        Me.btnTestOracleConnection.TabIndex = 9
        Me.btnTestOracleConnection.Text = "Test Oracle Connection"
        Me.btnTestOracleConnection.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Host Database Connection String:"
        '
        'txtSQLConnectionString
        '
        Me.txtSQLConnectionString.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSQLConnectionString.Location = New System.Drawing.Point(17, 36)
        Me.txtSQLConnectionString.Name = "txtSQLConnectionString"
        Me.txtSQLConnectionString.Size = New System.Drawing.Size(554, 20)
        Me.txtSQLConnectionString.TabIndex = 4
        '
        'btnSQLTest
        '
        Me.btnSQLTest.Location = New System.Drawing.Point(17, 62)
        Me.btnSQLTest.Name = "btnSQLTest"
        Me.btnSQLTest.Size = New System.Drawing.Size(148, 23)
        Me.btnSQLTest.TabIndex = 5
        Me.btnSQLTest.Text = "Test Connection String"
        Me.btnSQLTest.UseVisualStyleBackColor = True
        '
        'tabSecurity
        '
        Me.tabSecurity.Controls.Add(Me.GroupBox1)
        Me.tabSecurity.Controls.Add(Me.GroupBox2)
        Me.tabSecurity.Location = New System.Drawing.Point(4, 5)
        Me.tabSecurity.Name = "tabSecurity"
        Me.tabSecurity.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSecurity.Size = New System.Drawing.Size(580, 370)
        Me.tabSecurity.TabIndex = 8
        Me.tabSecurity.Text = "Read Tags"
        Me.tabSecurity.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCurrentPassword)
        Me.GroupBox1.Controls.Add(Me.btnSetNewPassword)
        Me.GroupBox1.Controls.Add(Me.txtNewPassword2)
        Me.GroupBox1.Controls.Add(Me.lblNewPassword2)
        Me.GroupBox1.Controls.Add(Me.txtNewPassword1)
        Me.GroupBox1.Controls.Add(Me.lblNewPassword1)
        Me.GroupBox1.Controls.Add(Me.txtCurrentPassword)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(461, 173)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options Password"
        '
        'lblCurrentPassword
        '
        Me.lblCurrentPassword.AutoSize = True
        Me.lblCurrentPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentPassword.Location = New System.Drawing.Point(83, 28)
        Me.lblCurrentPassword.Name = "lblCurrentPassword"
        Me.lblCurrentPassword.Size = New System.Drawing.Size(139, 20)
        Me.lblCurrentPassword.TabIndex = 0
        Me.lblCurrentPassword.Text = "Current Password:"
        '
        'btnSetNewPassword
        '
        Me.btnSetNewPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetNewPassword.Location = New System.Drawing.Point(228, 129)
        Me.btnSetNewPassword.Name = "btnSetNewPassword"
        Me.btnSetNewPassword.Size = New System.Drawing.Size(196, 37)
        Me.btnSetNewPassword.TabIndex = 6
        Me.btnSetNewPassword.Text = "Set New Password"
        Me.btnSetNewPassword.UseVisualStyleBackColor = True
        '
        'txtNewPassword2
        '
        Me.txtNewPassword2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNewPassword2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewPassword2.Location = New System.Drawing.Point(228, 93)
        Me.txtNewPassword2.Name = "txtNewPassword2"
        Me.txtNewPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtNewPassword2.Size = New System.Drawing.Size(218, 29)
        Me.txtNewPassword2.TabIndex = 5
        '
        'lblNewPassword2
        '
        Me.lblNewPassword2.AutoSize = True
        Me.lblNewPassword2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewPassword2.Location = New System.Drawing.Point(38, 98)
        Me.lblNewPassword2.Name = "lblNewPassword2"
        Me.lblNewPassword2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNewPassword2.Size = New System.Drawing.Size(184, 20)
        Me.lblNewPassword2.TabIndex = 4
        Me.lblNewPassword2.Text = "Re-enter New Password:"
        '
        'txtNewPassword1
        '
        Me.txtNewPassword1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNewPassword1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewPassword1.Location = New System.Drawing.Point(228, 57)
        Me.txtNewPassword1.Name = "txtNewPassword1"
        Me.txtNewPassword1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtNewPassword1.Size = New System.Drawing.Size(218, 29)
        Me.txtNewPassword1.TabIndex = 3
        '
        'lblNewPassword1
        '
        Me.lblNewPassword1.AutoSize = True
        Me.lblNewPassword1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewPassword1.Location = New System.Drawing.Point(105, 62)
        Me.lblNewPassword1.Name = "lblNewPassword1"
        Me.lblNewPassword1.Size = New System.Drawing.Size(117, 20)
        Me.lblNewPassword1.TabIndex = 2
        Me.lblNewPassword1.Text = "New Password:"
        '
        'txtCurrentPassword
        '
        Me.txtCurrentPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCurrentPassword.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentPassword.Location = New System.Drawing.Point(228, 23)
        Me.txtCurrentPassword.Name = "txtCurrentPassword"
        Me.txtCurrentPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtCurrentPassword.Size = New System.Drawing.Size(218, 29)
        Me.txtCurrentPassword.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPassword2Current)
        Me.GroupBox2.Controls.Add(Me.txtPassword2New1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtPassword2New2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.btnSetNewPassword2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(461, 178)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tag Operations Password"
        Me.GroupBox2.Visible = False
        '
        'txtPassword2Current
        '
        Me.txtPassword2Current.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword2Current.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword2Current.Location = New System.Drawing.Point(225, 28)
        Me.txtPassword2Current.Name = "txtPassword2Current"
        Me.txtPassword2Current.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword2Current.Size = New System.Drawing.Size(218, 29)
        Me.txtPassword2Current.TabIndex = 8
        '
        'txtPassword2New1
        '
        Me.txtPassword2New1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword2New1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword2New1.Location = New System.Drawing.Point(225, 62)
        Me.txtPassword2New1.Name = "txtPassword2New1"
        Me.txtPassword2New1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword2New1.Size = New System.Drawing.Size(218, 29)
        Me.txtPassword2New1.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(80, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Current Password:"
        '
        'txtPassword2New2
        '
        Me.txtPassword2New2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword2New2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword2New2.Location = New System.Drawing.Point(225, 98)
        Me.txtPassword2New2.Name = "txtPassword2New2"
        Me.txtPassword2New2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword2New2.Size = New System.Drawing.Size(218, 29)
        Me.txtPassword2New2.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(35, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(184, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Re-enter New Password:"
        '
        'btnSetNewPassword2
        '
        Me.btnSetNewPassword2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetNewPassword2.Location = New System.Drawing.Point(225, 134)
        Me.btnSetNewPassword2.Name = "btnSetNewPassword2"
        Me.btnSetNewPassword2.Size = New System.Drawing.Size(196, 37)
        Me.btnSetNewPassword2.TabIndex = 13
        Me.btnSetNewPassword2.Text = "Set New Password"
        Me.btnSetNewPassword2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(102, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "New Password:"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(552, 440)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(99, 41)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(673, 440)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 41)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'tlpMenu
        '
        Me.tlpMenu.ColumnCount = 1
        Me.tlpMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMenu.Controls.Add(Me.btnTagData, 0, 3)
        Me.tlpMenu.Controls.Add(Me.btnDatabase, 0, 1)
        Me.tlpMenu.Controls.Add(Me.btnSecurity, 0, 2)
        Me.tlpMenu.Controls.Add(Me.btnRG900RFID, 0, 4)
        Me.tlpMenu.Controls.Add(Me.btnGeneral, 0, 0)
        Me.tlpMenu.Location = New System.Drawing.Point(12, 12)
        Me.tlpMenu.Name = "tlpMenu"
        Me.tlpMenu.RowCount = 5
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMenu.Size = New System.Drawing.Size(160, 300)
        Me.tlpMenu.TabIndex = 10
        '
        'btnTagData
        '
        Me.btnTagData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTagData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTagData.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTagData.Location = New System.Drawing.Point(3, 183)
        Me.btnTagData.Name = "btnTagData"
        Me.btnTagData.Size = New System.Drawing.Size(154, 54)
        Me.btnTagData.TabIndex = 1
        Me.btnTagData.Text = "Tag Data"
        Me.btnTagData.UseVisualStyleBackColor = True
        Me.btnTagData.Visible = False
        '
        'btnDatabase
        '
        Me.btnDatabase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDatabase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDatabase.Location = New System.Drawing.Point(3, 63)
        Me.btnDatabase.Name = "btnDatabase"
        Me.btnDatabase.Size = New System.Drawing.Size(154, 54)
        Me.btnDatabase.TabIndex = 5
        Me.btnDatabase.Text = "Database"
        Me.btnDatabase.UseVisualStyleBackColor = True
        Me.btnDatabase.Visible = False
        '
        'btnSecurity
        '
        Me.btnSecurity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSecurity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSecurity.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSecurity.Location = New System.Drawing.Point(3, 123)
        Me.btnSecurity.Name = "btnSecurity"
        Me.btnSecurity.Size = New System.Drawing.Size(154, 54)
        Me.btnSecurity.TabIndex = 4
        Me.btnSecurity.Text = "Security"
        Me.btnSecurity.UseVisualStyleBackColor = True
        Me.btnSecurity.Visible = False
        '
        'btnRG900RFID
        '
        Me.btnRG900RFID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRG900RFID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRG900RFID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRG900RFID.Location = New System.Drawing.Point(3, 243)
        Me.btnRG900RFID.Name = "btnRG900RFID"
        Me.btnRG900RFID.Size = New System.Drawing.Size(154, 54)
        Me.btnRG900RFID.TabIndex = 3
        Me.btnRG900RFID.Text = "RFID Reader"
        Me.btnRG900RFID.UseVisualStyleBackColor = True
        Me.btnRG900RFID.Visible = False
        '
        'btnGeneral
        '
        Me.btnGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeneral.Location = New System.Drawing.Point(3, 3)
        Me.btnGeneral.Name = "btnGeneral"
        Me.btnGeneral.Size = New System.Drawing.Size(154, 54)
        Me.btnGeneral.TabIndex = 0
        Me.btnGeneral.Text = "General"
        Me.btnGeneral.UseVisualStyleBackColor = True
        Me.btnGeneral.Visible = False
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(187, 465)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(107, 16)
        Me.lblVersion.TabIndex = 11
        Me.lblVersion.Text = "Version: <x.x.x.x>"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Oracle Select Command String:"
        '
        'txtSelectCommand
        '
        Me.txtSelectCommand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSelectCommand.Location = New System.Drawing.Point(17, 228)
        Me.txtSelectCommand.Multiline = True
        Me.txtSelectCommand.Name = "txtSelectCommand"
        Me.txtSelectCommand.Size = New System.Drawing.Size(532, 74)
        Me.txtSelectCommand.TabIndex = 15
        '
        'oskbOptions
        '
        Me.oskbOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.oskbOptions.FocusControl = Me.txtHostIPAdrs
        Me.oskbOptions.Location = New System.Drawing.Point(42, 424)
        Me.oskbOptions.Name = "oskbOptions"
        Me.oskbOptions.Size = New System.Drawing.Size(77, 60)
        Me.oskbOptions.TabIndex = 12
        Me.oskbOptions.Visible = False
        '
        'frmOptions
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(784, 493)
        Me.Controls.Add(Me.oskbOptions)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.tlpMenu)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.tbcOptions)
        Me.Controls.Add(Me.lblOptionName)
        Me.Controls.Add(Me.lblSeparator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Options"
        Me.tabEmailNotification.ResumeLayout(False)
        Me.tabEmailNotification.PerformLayout()
        Me.tabRG900RFID.ResumeLayout(False)
        Me.tabRG900RFID.PerformLayout()
        Me.tabShifts.ResumeLayout(False)
        Me.tabShifts.PerformLayout()
        Me.tabTagData.ResumeLayout(False)
        Me.tabTagData.PerformLayout()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.tbcOptions.ResumeLayout(False)
        Me.tabDatabase.ResumeLayout(False)
        Me.tabDatabase.PerformLayout()
        Me.tabSecurity.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tlpMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOptionName As System.Windows.Forms.Label
    Friend WithEvents lblSeparator As System.Windows.Forms.Label
    Friend WithEvents tabEmailNotification As System.Windows.Forms.TabPage
    Friend WithEvents chkEnableEmailNotifications As System.Windows.Forms.CheckBox
    Friend WithEvents lblSMTPServerName As System.Windows.Forms.Label
    Friend WithEvents txtSMTPServerName As System.Windows.Forms.TextBox
    Friend WithEvents txtFromAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtToAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblFromAdrs As System.Windows.Forms.Label
    Friend WithEvents lblToAddress As System.Windows.Forms.Label
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents btnSendTestEmail As System.Windows.Forms.Button
    Friend WithEvents tabRG900RFID As System.Windows.Forms.TabPage
    Friend WithEvents lblRG900SerialNumber As System.Windows.Forms.Label
    Friend WithEvents cboRG900SerialNumber As System.Windows.Forms.ComboBox
    Friend WithEvents lblRG900Power As System.Windows.Forms.Label
    Friend WithEvents txtRG900Power As System.Windows.Forms.TextBox
    Friend WithEvents lblRG900PowerUoM As System.Windows.Forms.Label
    Friend WithEvents tabShifts As System.Windows.Forms.TabPage
    Friend WithEvents lblShift1StartTime As System.Windows.Forms.Label
    Friend WithEvents dtpShift1StartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblShift2StartTime As System.Windows.Forms.Label
    Friend WithEvents dtpShift2StartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblShift3StartTime As System.Windows.Forms.Label
    Friend WithEvents dtpShift3StartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents tabTagData As System.Windows.Forms.TabPage
    Friend WithEvents txtStationId As System.Windows.Forms.TextBox
    Friend WithEvents txtPlantCode As System.Windows.Forms.TextBox
    Friend WithEvents lblStationId As System.Windows.Forms.Label
    Friend WithEvents lblPlantCode As System.Windows.Forms.Label
    Friend WithEvents cboFilterValue As System.Windows.Forms.ComboBox
    Friend WithEvents lblFilterValue As System.Windows.Forms.Label
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents lblHostIPAdrs As System.Windows.Forms.Label
    Friend WithEvents txtHostIPAdrs As System.Windows.Forms.TextBox
    Friend WithEvents txtStationName As System.Windows.Forms.TextBox
    Friend WithEvents lblStationName As System.Windows.Forms.Label
    Friend WithEvents tbcOptions As System.Windows.Forms.TabControl
    Friend WithEvents tabDatabase As System.Windows.Forms.TabPage
    Friend WithEvents tabSecurity As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrentPassword As System.Windows.Forms.Label
    Friend WithEvents btnSetNewPassword As System.Windows.Forms.Button
    Friend WithEvents txtNewPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents lblNewPassword2 As System.Windows.Forms.Label
    Friend WithEvents txtNewPassword1 As System.Windows.Forms.TextBox
    Friend WithEvents lblNewPassword1 As System.Windows.Forms.Label
    Friend WithEvents txtCurrentPassword As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassword2Current As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword2New1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPassword2New2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSetNewPassword2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tlpMenu As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDatabase As System.Windows.Forms.Button
    Friend WithEvents btnSecurity As System.Windows.Forms.Button
    Friend WithEvents btnRG900RFID As System.Windows.Forms.Button
    Friend WithEvents btnTagData As System.Windows.Forms.Button
    Friend WithEvents btnGeneral As System.Windows.Forms.Button
    Friend WithEvents txtSQLConnectionString As System.Windows.Forms.TextBox
    Friend WithEvents btnSQLTest As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtOracleConnection As System.Windows.Forms.TextBox
    Friend WithEvents btnTestOracleConnection As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbEnableVerboseLogging As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents oskbOptions As NorthernApex.OnScreenKeyboardButton
    Friend WithEvents cbEnableVerboseLogging1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnableOracle As System.Windows.Forms.CheckBox
    Friend WithEvents txtSelectCommand As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
