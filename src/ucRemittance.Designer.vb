Partial Class ucRemittance
    Inherits System.Windows.Forms.UserControl

    'Windows Form 디자이너를 사용하여 수정하십시오.  
    'Form_Load 이벤트 처리기 코드를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucRemittance))
        Me.panBody = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.dpkApplDate = New System.Windows.Forms.DateTimePicker()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.fraBody2 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.optSendInfo3 = New System.Windows.Forms.RadioButton()
        Me.optSendInfo1 = New System.Windows.Forms.RadioButton()
        Me.optSendInfo2 = New System.Windows.Forms.RadioButton()
        Me.grpNotify = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblNotify07 = New System.Windows.Forms.Label()
        Me.lblNotify06 = New System.Windows.Forms.Label()
        Me.lblNotify01 = New System.Windows.Forms.Label()
        Me.chkApp02 = New System.Windows.Forms.CheckBox()
        Me.lblNotify05 = New System.Windows.Forms.Label()
        Me.chkApp03 = New System.Windows.Forms.CheckBox()
        Me.chkApp01 = New System.Windows.Forms.CheckBox()
        Me.lblNotify04 = New System.Windows.Forms.Label()
        Me.lblNotify02 = New System.Windows.Forms.Label()
        Me.lblNotify08 = New System.Windows.Forms.Label()
        Me.lblNotify03 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnWrite2 = New System.Windows.Forms.Button()
        Me.fraBody1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.optSend1 = New System.Windows.Forms.RadioButton()
        Me.optSend6 = New System.Windows.Forms.RadioButton()
        Me.optSend2 = New System.Windows.Forms.RadioButton()
        Me.optSend5 = New System.Windows.Forms.RadioButton()
        Me.optSend3 = New System.Windows.Forms.RadioButton()
        Me.btnWrite = New System.Windows.Forms.Button()
        Me.fraBody3 = New System.Windows.Forms.GroupBox()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.optAuto01 = New System.Windows.Forms.RadioButton()
        Me.optAuto02 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.optFee2 = New System.Windows.Forms.RadioButton()
        Me.optFee1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cboCur = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.fraBody4 = New System.Windows.Forms.GroupBox()
        Me.cmdSearch = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.optCharge2 = New System.Windows.Forms.RadioButton()
        Me.optCharge3 = New System.Windows.Forms.RadioButton()
        Me.optCharge1 = New System.Windows.Forms.RadioButton()
        Me.txtOldRefNo = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtAppl = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtAgentPid = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtAgent = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendEName = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendAcount = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendTelNo = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendIDNo = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendHName = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendAddr = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendMPhone = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtSendEmail = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtDetailPayMent = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtCountryName2 = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtCityName2 = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneEmail = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneName1 = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtRelationBenef = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneAddr = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneAddr1 = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneBankName = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneBankAddr2 = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneBankAddr1 = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneSwiftBic = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneBankAddr = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtCountryName = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtCityName = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtBeneAcNo = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtReimSwiftBic = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.txtReimBankName = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.curExAmount = New VisCurrencyTextBox.CurrencyTextBox()
        Me.curWonAmount = New VisCurrencyTextBox.CurrencyTextBox()
        Me.txtPayReason = New FENVELIX.VisUserInterfaceForm.CInputTextBox()
        Me.panBody.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.fraBody2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.grpNotify.SuspendLayout()
        Me.fraBody1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.fraBody3.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.fraBody4.SuspendLayout()
        CType(Me.cmdSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panBody
        '
        Me.panBody.AutoScroll = True
        Me.panBody.BackColor = System.Drawing.Color.White
        Me.panBody.Controls.Add(Me.GroupBox9)
        Me.panBody.Controls.Add(Me.GroupBox12)
        Me.panBody.Controls.Add(Me.fraBody2)
        Me.panBody.Controls.Add(Me.GroupBox3)
        Me.panBody.Controls.Add(Me.grpNotify)
        Me.panBody.Controls.Add(Me.btnPrint)
        Me.panBody.Controls.Add(Me.btnWrite2)
        Me.panBody.Controls.Add(Me.fraBody1)
        Me.panBody.Controls.Add(Me.fraBody3)
        Me.panBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panBody.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.panBody.Location = New System.Drawing.Point(0, 0)
        Me.panBody.Name = "panBody"
        Me.panBody.Size = New System.Drawing.Size(925, 1833)
        Me.panBody.TabIndex = 2
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtOldRefNo)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Location = New System.Drawing.Point(5, 179)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(913, 59)
        Me.GroupBox9.TabIndex = 140
        Me.GroupBox9.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(492, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(231, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "('-' 제외 16자리 입력 바랍니다.)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.Label28.Location = New System.Drawing.Point(21, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(119, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "과거 송금번호 : "
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtAppl)
        Me.GroupBox12.Controls.Add(Me.dpkApplDate)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.txtAgentPid)
        Me.GroupBox12.Controls.Add(Me.Label35)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Me.txtAgent)
        Me.GroupBox12.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(6, 1342)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(914, 128)
        Me.GroupBox12.TabIndex = 107
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "신청인 정보"
        '
        'dpkApplDate
        '
        Me.dpkApplDate.Checked = False
        Me.dpkApplDate.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold)
        Me.dpkApplDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkApplDate.Location = New System.Drawing.Point(607, 94)
        Me.dpkApplDate.MaxDate = New Date(2030, 1, 1, 0, 0, 0, 0)
        Me.dpkApplDate.MinDate = New Date(2014, 1, 1, 0, 0, 0, 0)
        Me.dpkApplDate.Name = "dpkApplDate"
        Me.dpkApplDate.ShowCheckBox = True
        Me.dpkApplDate.Size = New System.Drawing.Size(238, 25)
        Me.dpkApplDate.TabIndex = 52
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(610, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(79, 16)
        Me.Label31.TabIndex = 103
        Me.Label31.Text = "신청일자 : "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(3, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "신청인"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(604, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(222, 19)
        Me.Label35.TabIndex = 106
        Me.Label35.Text = "주민(사업자)등록번호(ID NO.) :"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(325, 23)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(49, 13)
        Me.Label34.TabIndex = 105
        Me.Label34.Text = "대리인"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraBody2
        '
        Me.fraBody2.BackColor = System.Drawing.Color.LightYellow
        Me.fraBody2.Controls.Add(Me.txtSendEName)
        Me.fraBody2.Controls.Add(Me.txtSendAcount)
        Me.fraBody2.Controls.Add(Me.txtSendTelNo)
        Me.fraBody2.Controls.Add(Me.txtSendIDNo)
        Me.fraBody2.Controls.Add(Me.txtSendHName)
        Me.fraBody2.Controls.Add(Me.txtSendAddr)
        Me.fraBody2.Controls.Add(Me.Label24)
        Me.fraBody2.Controls.Add(Me.Label13)
        Me.fraBody2.Controls.Add(Me.Label6)
        Me.fraBody2.Controls.Add(Me.Label4)
        Me.fraBody2.Controls.Add(Me.Label10)
        Me.fraBody2.Controls.Add(Me.Label5)
        Me.fraBody2.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.fraBody2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.fraBody2.Location = New System.Drawing.Point(6, 255)
        Me.fraBody2.Name = "fraBody2"
        Me.fraBody2.Padding = New System.Windows.Forms.Padding(0)
        Me.fraBody2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBody2.Size = New System.Drawing.Size(913, 135)
        Me.fraBody2.TabIndex = 1
        Me.fraBody2.TabStop = False
        Me.fraBody2.Text = "※ 보내시는분"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(4, 81)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(119, 12)
        Me.Label24.TabIndex = 96
        Me.Label24.Text = "송금인계좌번호(A/C)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(286, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(98, 13)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "주소(Address)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(735, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(168, 26)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "주민(사업자)등록번호" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(I.D No. / Passport No)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(112, 13)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "영문명(English)"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(761, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(127, 16)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "전화번호(TEL No)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(519, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "한글명(Korean)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.Frame6)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 83)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(914, 82)
        Me.GroupBox3.TabIndex = 139
        Me.GroupBox3.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.txtSendMPhone)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtSendEmail)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(212, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(693, 55)
        Me.GroupBox2.TabIndex = 108
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "※ 송금정보 등록건 송금결과 통지"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(11, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(42, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "SMS :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(212, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(63, 13)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "E-Mail :"
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.White
        Me.Frame6.Controls.Add(Me.optSendInfo3)
        Me.Frame6.Controls.Add(Me.optSendInfo1)
        Me.Frame6.Controls.Add(Me.optSendInfo2)
        Me.Frame6.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(8, 17)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(198, 55)
        Me.Frame6.TabIndex = 54
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "※ 송금정보 등록"
        '
        'optSendInfo3
        '
        Me.optSendInfo3.AutoSize = True
        Me.optSendInfo3.BackColor = System.Drawing.Color.White
        Me.optSendInfo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSendInfo3.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.optSendInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSendInfo3.Location = New System.Drawing.Point(135, 22)
        Me.optSendInfo3.Name = "optSendInfo3"
        Me.optSendInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSendInfo3.Size = New System.Drawing.Size(53, 17)
        Me.optSendInfo3.TabIndex = 10
        Me.optSendInfo3.TabStop = True
        Me.optSendInfo3.Text = "해지"
        Me.optSendInfo3.UseVisualStyleBackColor = False
        '
        'optSendInfo1
        '
        Me.optSendInfo1.AutoSize = True
        Me.optSendInfo1.BackColor = System.Drawing.Color.White
        Me.optSendInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSendInfo1.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.optSendInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSendInfo1.Location = New System.Drawing.Point(13, 22)
        Me.optSendInfo1.Name = "optSendInfo1"
        Me.optSendInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSendInfo1.Size = New System.Drawing.Size(53, 17)
        Me.optSendInfo1.TabIndex = 8
        Me.optSendInfo1.TabStop = True
        Me.optSendInfo1.Text = "신규"
        Me.optSendInfo1.UseVisualStyleBackColor = False
        '
        'optSendInfo2
        '
        Me.optSendInfo2.AutoSize = True
        Me.optSendInfo2.BackColor = System.Drawing.Color.White
        Me.optSendInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSendInfo2.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.optSendInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSendInfo2.Location = New System.Drawing.Point(74, 22)
        Me.optSendInfo2.Name = "optSendInfo2"
        Me.optSendInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSendInfo2.Size = New System.Drawing.Size(53, 17)
        Me.optSendInfo2.TabIndex = 9
        Me.optSendInfo2.TabStop = True
        Me.optSendInfo2.Text = "변경"
        Me.optSendInfo2.UseVisualStyleBackColor = False
        '
        'grpNotify
        '
        Me.grpNotify.BackColor = System.Drawing.Color.Linen
        Me.grpNotify.Controls.Add(Me.Label15)
        Me.grpNotify.Controls.Add(Me.lblNotify07)
        Me.grpNotify.Controls.Add(Me.lblNotify06)
        Me.grpNotify.Controls.Add(Me.lblNotify01)
        Me.grpNotify.Controls.Add(Me.chkApp02)
        Me.grpNotify.Controls.Add(Me.lblNotify05)
        Me.grpNotify.Controls.Add(Me.chkApp03)
        Me.grpNotify.Controls.Add(Me.chkApp01)
        Me.grpNotify.Controls.Add(Me.lblNotify04)
        Me.grpNotify.Controls.Add(Me.lblNotify02)
        Me.grpNotify.Controls.Add(Me.lblNotify08)
        Me.grpNotify.Controls.Add(Me.lblNotify03)
        Me.grpNotify.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.grpNotify.Location = New System.Drawing.Point(8, 1476)
        Me.grpNotify.Name = "grpNotify"
        Me.grpNotify.Size = New System.Drawing.Size(914, 207)
        Me.grpNotify.TabIndex = 137
        Me.grpNotify.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 12)
        Me.Label15.TabIndex = 137
        Me.Label15.Text = "귀행을"
        '
        'lblNotify07
        '
        Me.lblNotify07.AutoSize = True
        Me.lblNotify07.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNotify07.ForeColor = System.Drawing.Color.Blue
        Me.lblNotify07.Location = New System.Drawing.Point(2, 156)
        Me.lblNotify07.Name = "lblNotify07"
        Me.lblNotify07.Size = New System.Drawing.Size(17, 12)
        Me.lblNotify07.TabIndex = 136
        Me.lblNotify07.Text = "※"
        '
        'lblNotify06
        '
        Me.lblNotify06.AutoSize = True
        Me.lblNotify06.Location = New System.Drawing.Point(17, 132)
        Me.lblNotify06.Name = "lblNotify06"
        Me.lblNotify06.Size = New System.Drawing.Size(193, 12)
        Me.lblNotify06.TabIndex = 135
        Me.lblNotify06.Text = "귀행에 책임이 없음을 확인 합니다."
        '
        'lblNotify01
        '
        Me.lblNotify01.AutoSize = True
        Me.lblNotify01.Location = New System.Drawing.Point(2, 17)
        Me.lblNotify01.Name = "lblNotify01"
        Me.lblNotify01.Size = New System.Drawing.Size(893, 12)
        Me.lblNotify01.TabIndex = 135
        Me.lblNotify01.Text = "※ 본인은 귀행의 영업점에 비치된 회환거래가 기본약관을 열람하고 그 내용을 따를것을 확약하며 위와같이(붙임전문과같이) 송금(송금정보등록) 할것" & _
    "을 신청합니다."
        '
        'chkApp02
        '
        Me.chkApp02.AutoSize = True
        Me.chkApp02.BackColor = System.Drawing.Color.Linen
        Me.chkApp02.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkApp02.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkApp02.ForeColor = System.Drawing.Color.Blue
        Me.chkApp02.Location = New System.Drawing.Point(300, 155)
        Me.chkApp02.Name = "chkApp02"
        Me.chkApp02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkApp02.Size = New System.Drawing.Size(84, 16)
        Me.chkApp02.TabIndex = 3
        Me.chkApp02.Text = "해외체재비"
        Me.chkApp02.UseVisualStyleBackColor = False
        '
        'lblNotify05
        '
        Me.lblNotify05.AutoSize = True
        Me.lblNotify05.Location = New System.Drawing.Point(2, 109)
        Me.lblNotify05.Name = "lblNotify05"
        Me.lblNotify05.Size = New System.Drawing.Size(873, 12)
        Me.lblNotify05.TabIndex = 135
        Me.lblNotify05.Text = "※ 귀행 고객센터를 이용하여 전화로 해외 송금을 신청하면서 출금계좌 비밀번호와 귀행이 정항 추가인증 방법에 의해 본인확인후 송금한 건으로 발생하는 " & _
    "손실은"
        '
        'chkApp03
        '
        Me.chkApp03.AutoSize = True
        Me.chkApp03.BackColor = System.Drawing.Color.Linen
        Me.chkApp03.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkApp03.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkApp03.ForeColor = System.Drawing.Color.Blue
        Me.chkApp03.Location = New System.Drawing.Point(387, 155)
        Me.chkApp03.Name = "chkApp03"
        Me.chkApp03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkApp03.Size = New System.Drawing.Size(510, 16)
        Me.chkApp03.TabIndex = 4
        Me.chkApp03.Text = "외국인 또는 비거주자의 국내보수 등을 위한 거래 외국환 은행으로 지정하고자 합니다."
        Me.chkApp03.UseVisualStyleBackColor = False
        '
        'chkApp01
        '
        Me.chkApp01.AutoSize = True
        Me.chkApp01.BackColor = System.Drawing.Color.Linen
        Me.chkApp01.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkApp01.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkApp01.ForeColor = System.Drawing.Color.Blue
        Me.chkApp01.Location = New System.Drawing.Point(63, 155)
        Me.chkApp01.Name = "chkApp01"
        Me.chkApp01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkApp01.Size = New System.Drawing.Size(234, 16)
        Me.chkApp01.TabIndex = 2
        Me.chkApp01.Text = "거주자의 지급증빙서류 미제출 지급등"
        Me.chkApp01.UseVisualStyleBackColor = False
        '
        'lblNotify04
        '
        Me.lblNotify04.AutoSize = True
        Me.lblNotify04.Location = New System.Drawing.Point(20, 86)
        Me.lblNotify04.Name = "lblNotify04"
        Me.lblNotify04.Size = New System.Drawing.Size(889, 12)
        Me.lblNotify04.TabIndex = 135
        Me.lblNotify04.Text = "송금인 인적사항 및 송금목적, 수취인에 관한 상세한 정보가 추가로 제공되어 당사자가 아닌 것으로 판명될 때까지 해당은행에서 송금처리가 중지되는데 " & _
    "동의합니다."
        '
        'lblNotify02
        '
        Me.lblNotify02.AutoSize = True
        Me.lblNotify02.Location = New System.Drawing.Point(2, 40)
        Me.lblNotify02.Name = "lblNotify02"
        Me.lblNotify02.Size = New System.Drawing.Size(677, 12)
        Me.lblNotify02.TabIndex = 135
        Me.lblNotify02.Text = "※ 귀행 송금과 관련하여 본거래를 취급하는 해당 해외금융기관앞으로 상기 정보 및 송금인 계좌번호가 제공됨에 동의합니다."
        '
        'lblNotify08
        '
        Me.lblNotify08.AutoSize = True
        Me.lblNotify08.Location = New System.Drawing.Point(2, 182)
        Me.lblNotify08.Name = "lblNotify08"
        Me.lblNotify08.Size = New System.Drawing.Size(835, 12)
        Me.lblNotify08.TabIndex = 135
        Me.lblNotify08.Text = "※ 본인은 상기의 송금을 위해 본인의 예금계좌에서 무통장 출금을 요청합니다.(개인손님만 해당하며 본인이 직접 은행을 방문한 경우만 신청가능 합니다.)"
        '
        'lblNotify03
        '
        Me.lblNotify03.AutoSize = True
        Me.lblNotify03.Location = New System.Drawing.Point(2, 63)
        Me.lblNotify03.Name = "lblNotify03"
        Me.lblNotify03.Size = New System.Drawing.Size(756, 12)
        Me.lblNotify03.TabIndex = 135
        Me.lblNotify03.Text = "※ 신청한 송금이 세계 각국의 '자금세탁방지 및 테러자금조달 차단을 위한 제도'에 의하여 Monitoring 대상이 되는 경우 취급이 거절되거나,"
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrint.Image = My.Resources.Resources.document__print
        Me.btnPrint.Location = New System.Drawing.Point(855, 1724)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(67, 94)
        Me.btnPrint.TabIndex = 54
        Me.btnPrint.Text = "외환거래기본약관출력"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnWrite2
        '
        Me.btnWrite2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnWrite2.Image = CType(resources.GetObject("btnWrite2.Image"), System.Drawing.Image)
        Me.btnWrite2.Location = New System.Drawing.Point(773, 1724)
        Me.btnWrite2.Name = "btnWrite2"
        Me.btnWrite2.Size = New System.Drawing.Size(75, 94)
        Me.btnWrite2.TabIndex = 53
        Me.btnWrite2.Text = "외환거래" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "기본약관"
        Me.btnWrite2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnWrite2.UseVisualStyleBackColor = False
        '
        'fraBody1
        '
        Me.fraBody1.Controls.Add(Me.GroupBox4)
        Me.fraBody1.Controls.Add(Me.btnWrite)
        Me.fraBody1.Location = New System.Drawing.Point(5, 0)
        Me.fraBody1.Margin = New System.Windows.Forms.Padding(0)
        Me.fraBody1.Name = "fraBody1"
        Me.fraBody1.Size = New System.Drawing.Size(914, 87)
        Me.fraBody1.TabIndex = 10
        Me.fraBody1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightGreen
        Me.GroupBox4.Controls.Add(Me.optSend1)
        Me.GroupBox4.Controls.Add(Me.optSend6)
        Me.GroupBox4.Controls.Add(Me.optSend2)
        Me.GroupBox4.Controls.Add(Me.optSend5)
        Me.GroupBox4.Controls.Add(Me.optSend3)
        Me.GroupBox4.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(8, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(832, 72)
        Me.GroupBox4.TabIndex = 136
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "※ 송금방법(Send By)"
        '
        'optSend1
        '
        Me.optSend1.AutoSize = True
        Me.optSend1.BackColor = System.Drawing.Color.LightGreen
        Me.optSend1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSend1.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optSend1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSend1.Location = New System.Drawing.Point(11, 17)
        Me.optSend1.Name = "optSend1"
        Me.optSend1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSend1.Size = New System.Drawing.Size(144, 17)
        Me.optSend1.TabIndex = 1
        Me.optSend1.TabStop = True
        Me.optSend1.Text = "국외전신송금(OTT)"
        Me.optSend1.UseVisualStyleBackColor = False
        '
        'optSend6
        '
        Me.optSend6.AutoSize = True
        Me.optSend6.BackColor = System.Drawing.Color.LightGreen
        Me.optSend6.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSend6.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optSend6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSend6.Location = New System.Drawing.Point(184, 42)
        Me.optSend6.Name = "optSend6"
        Me.optSend6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSend6.Size = New System.Drawing.Size(207, 17)
        Me.optSend6.TabIndex = 5
        Me.optSend6.TabStop = True
        Me.optSend6.Text = "금융결제원이체(국가간송금)"
        Me.optSend6.UseVisualStyleBackColor = False
        '
        'optSend2
        '
        Me.optSend2.AutoSize = True
        Me.optSend2.BackColor = System.Drawing.Color.LightGreen
        Me.optSend2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSend2.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optSend2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSend2.Location = New System.Drawing.Point(184, 18)
        Me.optSend2.Name = "optSend2"
        Me.optSend2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSend2.Size = New System.Drawing.Size(144, 17)
        Me.optSend2.TabIndex = 2
        Me.optSend2.TabStop = True
        Me.optSend2.Text = "국내전신송금(ODT)"
        Me.optSend2.UseVisualStyleBackColor = False
        '
        'optSend5
        '
        Me.optSend5.AutoSize = True
        Me.optSend5.BackColor = System.Drawing.Color.LightGreen
        Me.optSend5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSend5.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optSend5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSend5.Location = New System.Drawing.Point(11, 41)
        Me.optSend5.Name = "optSend5"
        Me.optSend5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSend5.Size = New System.Drawing.Size(165, 17)
        Me.optSend5.TabIndex = 4
        Me.optSend5.TabStop = True
        Me.optSend5.Text = "금융결제원이체(국내)"
        Me.optSend5.UseVisualStyleBackColor = False
        '
        'optSend3
        '
        Me.optSend3.AutoSize = True
        Me.optSend3.BackColor = System.Drawing.Color.LightGreen
        Me.optSend3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSend3.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optSend3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSend3.Location = New System.Drawing.Point(393, 17)
        Me.optSend3.Name = "optSend3"
        Me.optSend3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSend3.Size = New System.Drawing.Size(116, 17)
        Me.optSend3.TabIndex = 3
        Me.optSend3.TabStop = True
        Me.optSend3.Text = "송금수표(D/D)"
        Me.optSend3.UseVisualStyleBackColor = False
        '
        'btnWrite
        '
        Me.btnWrite.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnWrite.Image = CType(resources.GetObject("btnWrite.Image"), System.Drawing.Image)
        Me.btnWrite.Location = New System.Drawing.Point(844, 10)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(65, 72)
        Me.btnWrite.TabIndex = 0
        Me.btnWrite.Text = "외환거래" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "기본약관"
        Me.btnWrite.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnWrite.UseVisualStyleBackColor = False
        '
        'fraBody3
        '
        Me.fraBody3.BackColor = System.Drawing.Color.GhostWhite
        Me.fraBody3.Controls.Add(Me.Frame8)
        Me.fraBody3.Controls.Add(Me.GroupBox11)
        Me.fraBody3.Controls.Add(Me.GroupBox10)
        Me.fraBody3.Controls.Add(Me.GroupBox8)
        Me.fraBody3.Controls.Add(Me.GroupBox7)
        Me.fraBody3.Controls.Add(Me.GroupBox5)
        Me.fraBody3.Controls.Add(Me.GroupBox6)
        Me.fraBody3.Controls.Add(Me.Label51)
        Me.fraBody3.Controls.Add(Me.fraBody4)
        Me.fraBody3.Controls.Add(Me.GroupBox1)
        Me.fraBody3.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.fraBody3.ForeColor = System.Drawing.Color.Blue
        Me.fraBody3.Location = New System.Drawing.Point(3, 396)
        Me.fraBody3.Name = "fraBody3"
        Me.fraBody3.Padding = New System.Windows.Forms.Padding(0)
        Me.fraBody3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBody3.Size = New System.Drawing.Size(914, 935)
        Me.fraBody3.TabIndex = 2
        Me.fraBody3.TabStop = False
        Me.fraBody3.Text = "※ 송금신청내용"
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.White
        Me.Frame8.Controls.Add(Me.optAuto01)
        Me.Frame8.Controls.Add(Me.optAuto02)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(10, 864)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(211, 62)
        Me.Frame8.TabIndex = 57
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "지정거래 자동갱신(항목 01)"
        '
        'optAuto01
        '
        Me.optAuto01.AutoSize = True
        Me.optAuto01.BackColor = System.Drawing.Color.Transparent
        Me.optAuto01.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAuto01.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.optAuto01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAuto01.Location = New System.Drawing.Point(23, 37)
        Me.optAuto01.Name = "optAuto01"
        Me.optAuto01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAuto01.Size = New System.Drawing.Size(53, 17)
        Me.optAuto01.TabIndex = 47
        Me.optAuto01.TabStop = True
        Me.optAuto01.Text = "신규"
        Me.optAuto01.UseVisualStyleBackColor = False
        '
        'optAuto02
        '
        Me.optAuto02.AutoSize = True
        Me.optAuto02.BackColor = System.Drawing.Color.Transparent
        Me.optAuto02.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAuto02.Font = New System.Drawing.Font("굴림체", 9.75!)
        Me.optAuto02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAuto02.Location = New System.Drawing.Point(122, 37)
        Me.optAuto02.Name = "optAuto02"
        Me.optAuto02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAuto02.Size = New System.Drawing.Size(53, 17)
        Me.optAuto02.TabIndex = 48
        Me.optAuto02.TabStop = True
        Me.optAuto02.Text = "변경"
        Me.optAuto02.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtDetailPayMent)
        Me.GroupBox11.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(6, 804)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(902, 54)
        Me.GroupBox11.TabIndex = 144
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "적요(DETAILS OF PAYMENT)"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtCountryName2)
        Me.GroupBox10.Controls.Add(Me.Label17)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.Label25)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.txtCityName2)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.txtBeneEmail)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.txtBeneName1)
        Me.GroupBox10.Controls.Add(Me.Label14)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.txtRelationBenef)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Controls.Add(Me.txtBeneAddr)
        Me.GroupBox10.Controls.Add(Me.txtBeneAddr1)
        Me.GroupBox10.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(5, 479)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(903, 240)
        Me.GroupBox10.TabIndex = 143
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "받으실분(수취인, Beneficiary)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(4, 179)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "도시명(City)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(274, 200)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(112, 13)
        Me.Label23.TabIndex = 127
        Me.Label23.Text = "국가명(Country)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(392, 182)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "- 필수입력"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(92, 182)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 129
        Me.Label27.Text = "- 필수입력"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(580, 164)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(317, 12)
        Me.Label45.TabIndex = 123
        Me.Label45.Text = "- 송금 내역 통보를 희망하시는 ""수취인""의 이메일 주소"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(561, 145)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(185, 12)
        Me.Label19.TabIndex = 122
        Me.Label19.Text = "HAPPY E-MAIL 서비스 신청(무료)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(278, 181)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(112, 13)
        Me.Label30.TabIndex = 100
        Me.Label30.Text = "국가명(Country)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(3, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(77, 13)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "성명(Name)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(3, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(98, 13)
        Me.Label16.TabIndex = 94
        Me.Label16.Text = "주소(Address)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(562, 79)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(112, 13)
        Me.Label48.TabIndex = 114
        Me.Label48.Text = "신청인과의 관계"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtBeneBankName)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.txtBeneBankAddr2)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.txtBeneBankAddr1)
        Me.GroupBox8.Controls.Add(Me.txtBeneSwiftBic)
        Me.GroupBox8.Controls.Add(Me.txtBeneBankAddr)
        Me.GroupBox8.Controls.Add(Me.txtCountryName)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.txtCityName)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.txtBeneAcNo)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(5, 235)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(903, 238)
        Me.GroupBox8.TabIndex = 142
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "※ 받으실분 거래은행(Beneficiary's Bank)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(8, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(126, 13)
        Me.Label21.TabIndex = 80
        Me.Label21.Text = "은행명(BANK NAME)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(6, 81)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(259, 13)
        Me.Label22.TabIndex = 93
        Me.Label22.Text = "지점명 및 주소(Branch Name & Address)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(453, 81)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(91, 13)
        Me.Label36.TabIndex = 99
        Me.Label36.Text = "도시명(City)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(453, 143)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(112, 13)
        Me.Label38.TabIndex = 100
        Me.Label38.Text = "국가명(Country)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(563, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 101
        Me.Label9.Text = "- 필수입력"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(541, 81)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(77, 13)
        Me.Label37.TabIndex = 101
        Me.Label37.Text = "- 필수입력"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(664, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(140, 13)
        Me.Label20.TabIndex = 79
        Me.Label20.Text = "은행코드(BANK CODE)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(4, 193)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(119, 13)
        Me.Label18.TabIndex = 77
        Me.Label18.Text = "계좌번호(A/C No)"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.txtReimSwiftBic)
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.txtReimBankName)
        Me.GroupBox7.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(3, 154)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(905, 73)
        Me.GroupBox7.TabIndex = 141
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "※ 결제은행"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("굴림체", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(91, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(455, 11)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "- 결제은행 지정에 대해 별도 요청이 없는 경우 결제은행은 은행이 선정 합니다."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(666, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(140, 13)
        Me.Label46.TabIndex = 112
        Me.Label46.Text = "은행코드(SWIFT BIC)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(7, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(126, 13)
        Me.Label47.TabIndex = 113
        Me.Label47.Text = "은행명(BANK NAME)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.optFee2)
        Me.GroupBox5.Controls.Add(Me.optFee1)
        Me.GroupBox5.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(756, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(152, 69)
        Me.GroupBox5.TabIndex = 140
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "수수료납부방법"
        '
        'optFee2
        '
        Me.optFee2.AutoSize = True
        Me.optFee2.BackColor = System.Drawing.Color.Transparent
        Me.optFee2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optFee2.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optFee2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFee2.Location = New System.Drawing.Point(6, 40)
        Me.optFee2.Name = "optFee2"
        Me.optFee2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optFee2.Size = New System.Drawing.Size(144, 17)
        Me.optFee2.TabIndex = 23
        Me.optFee2.TabStop = True
        Me.optFee2.Text = "수수료차감후 송금"
        Me.optFee2.UseVisualStyleBackColor = False
        '
        'optFee1
        '
        Me.optFee1.AutoSize = True
        Me.optFee1.BackColor = System.Drawing.Color.Transparent
        Me.optFee1.Checked = True
        Me.optFee1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optFee1.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optFee1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFee1.Location = New System.Drawing.Point(6, 20)
        Me.optFee1.Name = "optFee1"
        Me.optFee1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optFee1.Size = New System.Drawing.Size(130, 17)
        Me.optFee1.TabIndex = 22
        Me.optFee1.TabStop = True
        Me.optFee1.Text = "수수료 별도납부"
        Me.optFee1.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.cboCur)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.curExAmount)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.curWonAmount)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(5, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(748, 69)
        Me.GroupBox6.TabIndex = 130
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "송금액"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(8, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(105, 13)
        Me.Label33.TabIndex = 128
        Me.Label33.Text = "통화(CURRENCY)"
        '
        'cboCur
        '
        Me.cboCur.BackColor = System.Drawing.Color.White
        Me.cboCur.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCur.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cboCur.ForeColor = System.Drawing.Color.Blue
        Me.cboCur.Items.AddRange(New Object() {"1. USD 미국          01", "2. JPY 일본           20", "3. EUR 유럽연합    84", "4. 기타"})
        Me.cboCur.Location = New System.Drawing.Point(8, 34)
        Me.cboCur.Name = "cboCur"
        Me.cboCur.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCur.Size = New System.Drawing.Size(135, 23)
        Me.cboCur.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(146, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "외화"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(178, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "금액(AMOUNT)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(445, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 125
        Me.Label8.Text = "원화"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(102, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(511, 13)
        Me.Label51.TabIndex = 122
        Me.Label51.Text = "SWIFT 규정에 의해 작성하신 문구는 수정 또는 교정되어 발신될 수 있습니다."
        '
        'fraBody4
        '
        Me.fraBody4.Controls.Add(Me.txtPayReason)
        Me.fraBody4.Controls.Add(Me.cmdSearch)
        Me.fraBody4.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.fraBody4.Location = New System.Drawing.Point(5, 743)
        Me.fraBody4.Name = "fraBody4"
        Me.fraBody4.Size = New System.Drawing.Size(903, 55)
        Me.fraBody4.TabIndex = 8
        Me.fraBody4.TabStop = False
        Me.fraBody4.Text = "송금사유(PURPOSE OF PAYMENT)"
        '
        'cmdSearch
        '
        Me.cmdSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSearch.Image = CType(resources.GetObject("cmdSearch.Image"), System.Drawing.Image)
        Me.cmdSearch.Location = New System.Drawing.Point(884, 23)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(17, 17)
        Me.cmdSearch.TabIndex = 117
        Me.cmdSearch.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.optCharge2)
        Me.GroupBox1.Controls.Add(Me.optCharge3)
        Me.GroupBox1.Controls.Add(Me.optCharge1)
        Me.GroupBox1.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(903, 48)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "※ 결제은행 수수료부담자(REIMBURSING BANK CHG.)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("굴림체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(313, 24)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(323, 12)
        Me.Label50.TabIndex = 132
        Me.Label50.Text = "- 수취인이 송금과 관련한 국내, 국외 수수료 모두 부담)"
        '
        'optCharge2
        '
        Me.optCharge2.AutoSize = True
        Me.optCharge2.BackColor = System.Drawing.Color.Transparent
        Me.optCharge2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCharge2.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optCharge2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCharge2.Location = New System.Drawing.Point(8, 21)
        Me.optCharge2.Name = "optCharge2"
        Me.optCharge2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCharge2.Size = New System.Drawing.Size(102, 17)
        Me.optCharge2.TabIndex = 24
        Me.optCharge2.Text = "송금인(OUR)"
        Me.optCharge2.UseVisualStyleBackColor = False
        '
        'optCharge3
        '
        Me.optCharge3.AutoSize = True
        Me.optCharge3.BackColor = System.Drawing.Color.Transparent
        Me.optCharge3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCharge3.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optCharge3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCharge3.Location = New System.Drawing.Point(116, 21)
        Me.optCharge3.Name = "optCharge3"
        Me.optCharge3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCharge3.Size = New System.Drawing.Size(102, 17)
        Me.optCharge3.TabIndex = 25
        Me.optCharge3.Text = "수취인(SHA)"
        Me.optCharge3.UseVisualStyleBackColor = False
        '
        'optCharge1
        '
        Me.optCharge1.AutoSize = True
        Me.optCharge1.BackColor = System.Drawing.Color.Transparent
        Me.optCharge1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCharge1.Font = New System.Drawing.Font("굴림체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optCharge1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCharge1.Location = New System.Drawing.Point(224, 21)
        Me.optCharge1.Name = "optCharge1"
        Me.optCharge1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCharge1.Size = New System.Drawing.Size(95, 17)
        Me.optCharge1.TabIndex = 26
        Me.optCharge1.Text = "수취인(BEN"
        Me.optCharge1.UseVisualStyleBackColor = False
        '
        'txtOldRefNo
        '
        Me.txtOldRefNo.BackColor = System.Drawing.Color.White
        Me.txtOldRefNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOldRefNo.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtOldRefNo.CheckFirstCharUse = False
        Me.txtOldRefNo.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtOldRefNo.FormattedText = ""
        Me.txtOldRefNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOldRefNo.IsRequired = False
        Me.txtOldRefNo.KeyinFillterUse = True
        Me.txtOldRefNo.Location = New System.Drawing.Point(132, 23)
        Me.txtOldRefNo.Mask = ""
        Me.txtOldRefNo.MaskUse = False
        Me.txtOldRefNo.MaxInputCharsInLine = 18
        Me.txtOldRefNo.MaxInputLine = 1
        Me.txtOldRefNo.MaxInputTotalChars = 0
        Me.txtOldRefNo.MaxLength = 18
        Me.txtOldRefNo.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtOldRefNo.Name = "txtOldRefNo"
        Me.txtOldRefNo.ReqularExpressionText = ""
        Me.txtOldRefNo.ReqularExpressionUse = False
        Me.txtOldRefNo.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtOldRefNo.Size = New System.Drawing.Size(355, 25)
        Me.txtOldRefNo.TabIndex = 1
        Me.txtOldRefNo.TextDefault = ""
        Me.txtOldRefNo.UseExpressionKeyInCkeck = False
        Me.txtOldRefNo.UseFirstPluseChar = False
        Me.txtOldRefNo.UseTransferInputMode = False
        Me.txtOldRefNo.UseTranslatedString = True
        '
        'txtAppl
        '
        Me.txtAppl.AcceptsReturn = True
        Me.txtAppl.BackColor = System.Drawing.Color.LightGreen
        Me.txtAppl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAppl.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAppl.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtAppl.CheckFirstCharUse = False
        Me.txtAppl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAppl.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAppl.ForeColor = System.Drawing.Color.Blue
        Me.txtAppl.FormattedText = ""
        Me.txtAppl.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtAppl.IsRequired = True
        Me.txtAppl.KeyinFillterUse = False
        Me.txtAppl.Location = New System.Drawing.Point(6, 38)
        Me.txtAppl.Mask = ""
        Me.txtAppl.MaskUse = False
        Me.txtAppl.MaxInputCharsInLine = 35
        Me.txtAppl.MaxInputLine = 1
        Me.txtAppl.MaxInputTotalChars = 0
        Me.txtAppl.MaxLength = 34
        Me.txtAppl.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.HAN
        Me.txtAppl.Name = "txtAppl"
        Me.txtAppl.ReqularExpressionText = Nothing
        Me.txtAppl.ReqularExpressionUse = False
        Me.txtAppl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAppl.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtAppl.Size = New System.Drawing.Size(276, 25)
        Me.txtAppl.TabIndex = 49
        Me.txtAppl.TextDefault = ""
        Me.txtAppl.UseExpressionKeyInCkeck = False
        Me.txtAppl.UseFirstPluseChar = False
        Me.txtAppl.UseTransferInputMode = False
        Me.txtAppl.UseTranslatedString = True
        '
        'txtAgentPid
        '
        Me.txtAgentPid.AcceptsReturn = True
        Me.txtAgentPid.BackColor = System.Drawing.Color.White
        Me.txtAgentPid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAgentPid.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAgentPid.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtAgentPid.CheckFirstCharUse = False
        Me.txtAgentPid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAgentPid.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgentPid.ForeColor = System.Drawing.Color.Blue
        Me.txtAgentPid.FormattedText = ""
        Me.txtAgentPid.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAgentPid.IsRequired = False
        Me.txtAgentPid.KeyinFillterUse = True
        Me.txtAgentPid.Location = New System.Drawing.Point(607, 40)
        Me.txtAgentPid.Mask = ""
        Me.txtAgentPid.MaskUse = False
        Me.txtAgentPid.MaxInputCharsInLine = 35
        Me.txtAgentPid.MaxInputLine = 1
        Me.txtAgentPid.MaxInputTotalChars = 0
        Me.txtAgentPid.MaxLength = 14
        Me.txtAgentPid.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.RRDASH
        Me.txtAgentPid.Name = "txtAgentPid"
        Me.txtAgentPid.ReqularExpressionText = Nothing
        Me.txtAgentPid.ReqularExpressionUse = False
        Me.txtAgentPid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAgentPid.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtAgentPid.Size = New System.Drawing.Size(238, 25)
        Me.txtAgentPid.TabIndex = 51
        Me.txtAgentPid.TextDefault = ""
        Me.txtAgentPid.UseExpressionKeyInCkeck = False
        Me.txtAgentPid.UseFirstPluseChar = False
        Me.txtAgentPid.UseTransferInputMode = False
        Me.txtAgentPid.UseTranslatedString = True
        '
        'txtAgent
        '
        Me.txtAgent.AcceptsReturn = True
        Me.txtAgent.BackColor = System.Drawing.Color.White
        Me.txtAgent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAgent.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAgent.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtAgent.CheckFirstCharUse = False
        Me.txtAgent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAgent.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAgent.ForeColor = System.Drawing.Color.Blue
        Me.txtAgent.FormattedText = ""
        Me.txtAgent.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtAgent.IsRequired = False
        Me.txtAgent.KeyinFillterUse = False
        Me.txtAgent.Location = New System.Drawing.Point(325, 39)
        Me.txtAgent.Mask = ""
        Me.txtAgent.MaskUse = False
        Me.txtAgent.MaxInputCharsInLine = 35
        Me.txtAgent.MaxInputLine = 1
        Me.txtAgent.MaxInputTotalChars = 0
        Me.txtAgent.MaxLength = 30
        Me.txtAgent.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.HAN
        Me.txtAgent.Name = "txtAgent"
        Me.txtAgent.ReqularExpressionText = Nothing
        Me.txtAgent.ReqularExpressionUse = False
        Me.txtAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAgent.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtAgent.Size = New System.Drawing.Size(276, 25)
        Me.txtAgent.TabIndex = 50
        Me.txtAgent.TextDefault = ""
        Me.txtAgent.UseExpressionKeyInCkeck = False
        Me.txtAgent.UseFirstPluseChar = False
        Me.txtAgent.UseTransferInputMode = False
        Me.txtAgent.UseTranslatedString = True
        '
        'txtSendEName
        '
        Me.txtSendEName.BackColor = System.Drawing.Color.LightGreen
        Me.txtSendEName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendEName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendEName.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendEName.CheckFirstCharUse = False
        Me.txtSendEName.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendEName.ForeColor = System.Drawing.Color.Blue
        Me.txtSendEName.FormattedText = ""
        Me.txtSendEName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSendEName.IsRequired = True
        Me.txtSendEName.KeyinFillterUse = True
        Me.txtSendEName.Location = New System.Drawing.Point(9, 49)
        Me.txtSendEName.Mask = ""
        Me.txtSendEName.MaskUse = False
        Me.txtSendEName.MaxInputCharsInLine = 60
        Me.txtSendEName.MaxInputLine = 1
        Me.txtSendEName.MaxInputTotalChars = 0
        Me.txtSendEName.MaxLength = 60
        Me.txtSendEName.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtSendEName.Name = "txtSendEName"
        Me.txtSendEName.ReqularExpressionText = Nothing
        Me.txtSendEName.ReqularExpressionUse = False
        Me.txtSendEName.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtSendEName.Size = New System.Drawing.Size(507, 25)
        Me.txtSendEName.TabIndex = 13
        Me.txtSendEName.TextDefault = ""
        Me.txtSendEName.UseExpressionKeyInCkeck = False
        Me.txtSendEName.UseFirstPluseChar = False
        Me.txtSendEName.UseTransferInputMode = False
        Me.txtSendEName.UseTranslatedString = True
        '
        'txtSendAcount
        '
        Me.txtSendAcount.AcceptsReturn = True
        Me.txtSendAcount.BackColor = System.Drawing.Color.White
        Me.txtSendAcount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendAcount.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendAcount.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendAcount.CheckFirstCharUse = True
        Me.txtSendAcount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSendAcount.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendAcount.ForeColor = System.Drawing.Color.Blue
        Me.txtSendAcount.FormattedText = ""
        Me.txtSendAcount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSendAcount.IsRequired = False
        Me.txtSendAcount.KeyinFillterUse = False
        Me.txtSendAcount.Location = New System.Drawing.Point(5, 98)
        Me.txtSendAcount.Mask = ""
        Me.txtSendAcount.MaskUse = False
        Me.txtSendAcount.MaxInputCharsInLine = 35
        Me.txtSendAcount.MaxInputLine = 1
        Me.txtSendAcount.MaxInputTotalChars = 0
        Me.txtSendAcount.MaxLength = 30
        Me.txtSendAcount.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.NUM_LETTER
        Me.txtSendAcount.Name = "txtSendAcount"
        Me.txtSendAcount.ReqularExpressionText = Nothing
        Me.txtSendAcount.ReqularExpressionUse = False
        Me.txtSendAcount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSendAcount.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtSendAcount.Size = New System.Drawing.Size(280, 25)
        Me.txtSendAcount.TabIndex = 16
        Me.txtSendAcount.TextDefault = ""
        Me.txtSendAcount.UseExpressionKeyInCkeck = False
        Me.txtSendAcount.UseFirstPluseChar = False
        Me.txtSendAcount.UseTransferInputMode = False
        Me.txtSendAcount.UseTranslatedString = True
        '
        'txtSendTelNo
        '
        Me.txtSendTelNo.AcceptsReturn = True
        Me.txtSendTelNo.BackColor = System.Drawing.Color.White
        Me.txtSendTelNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendTelNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendTelNo.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendTelNo.CheckFirstCharUse = False
        Me.txtSendTelNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSendTelNo.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendTelNo.ForeColor = System.Drawing.Color.Blue
        Me.txtSendTelNo.FormattedText = ""
        Me.txtSendTelNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSendTelNo.IsRequired = False
        Me.txtSendTelNo.KeyinFillterUse = False
        Me.txtSendTelNo.Location = New System.Drawing.Point(764, 98)
        Me.txtSendTelNo.Mask = ""
        Me.txtSendTelNo.MaskUse = False
        Me.txtSendTelNo.MaxInputCharsInLine = 35
        Me.txtSendTelNo.MaxInputLine = 1
        Me.txtSendTelNo.MaxInputTotalChars = 0
        Me.txtSendTelNo.MaxLength = 14
        Me.txtSendTelNo.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.TEL_NUM
        Me.txtSendTelNo.Name = "txtSendTelNo"
        Me.txtSendTelNo.ReqularExpressionText = Nothing
        Me.txtSendTelNo.ReqularExpressionUse = False
        Me.txtSendTelNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSendTelNo.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtSendTelNo.Size = New System.Drawing.Size(139, 25)
        Me.txtSendTelNo.TabIndex = 18
        Me.txtSendTelNo.TextDefault = ""
        Me.txtSendTelNo.UseExpressionKeyInCkeck = False
        Me.txtSendTelNo.UseFirstPluseChar = False
        Me.txtSendTelNo.UseTransferInputMode = False
        Me.txtSendTelNo.UseTranslatedString = True
        '
        'txtSendIDNo
        '
        Me.txtSendIDNo.AcceptsReturn = True
        Me.txtSendIDNo.BackColor = System.Drawing.Color.White
        Me.txtSendIDNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendIDNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendIDNo.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendIDNo.CheckFirstCharUse = False
        Me.txtSendIDNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSendIDNo.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendIDNo.ForeColor = System.Drawing.Color.Blue
        Me.txtSendIDNo.FormattedText = ""
        Me.txtSendIDNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSendIDNo.IsRequired = False
        Me.txtSendIDNo.KeyinFillterUse = False
        Me.txtSendIDNo.Location = New System.Drawing.Point(738, 49)
        Me.txtSendIDNo.Mask = ""
        Me.txtSendIDNo.MaskUse = False
        Me.txtSendIDNo.MaxInputCharsInLine = 35
        Me.txtSendIDNo.MaxInputLine = 1
        Me.txtSendIDNo.MaxInputTotalChars = 0
        Me.txtSendIDNo.MaxLength = 35
        Me.txtSendIDNo.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtSendIDNo.Name = "txtSendIDNo"
        Me.txtSendIDNo.ReqularExpressionText = Nothing
        Me.txtSendIDNo.ReqularExpressionUse = False
        Me.txtSendIDNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSendIDNo.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.BUSINESSNO
        Me.txtSendIDNo.Size = New System.Drawing.Size(165, 25)
        Me.txtSendIDNo.TabIndex = 15
        Me.txtSendIDNo.TextDefault = ""
        Me.txtSendIDNo.UseExpressionKeyInCkeck = False
        Me.txtSendIDNo.UseFirstPluseChar = False
        Me.txtSendIDNo.UseTransferInputMode = False
        Me.txtSendIDNo.UseTranslatedString = True
        '
        'txtSendHName
        '
        Me.txtSendHName.AcceptsReturn = True
        Me.txtSendHName.BackColor = System.Drawing.Color.White
        Me.txtSendHName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendHName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendHName.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendHName.CheckFirstCharUse = False
        Me.txtSendHName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSendHName.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendHName.ForeColor = System.Drawing.Color.Blue
        Me.txtSendHName.FormattedText = ""
        Me.txtSendHName.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSendHName.IsRequired = False
        Me.txtSendHName.KeyinFillterUse = True
        Me.txtSendHName.Location = New System.Drawing.Point(519, 49)
        Me.txtSendHName.Mask = ""
        Me.txtSendHName.MaskUse = False
        Me.txtSendHName.MaxInputCharsInLine = 35
        Me.txtSendHName.MaxInputLine = 1
        Me.txtSendHName.MaxInputTotalChars = 0
        Me.txtSendHName.MaxLength = 17
        Me.txtSendHName.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.HAN_LETTER
        Me.txtSendHName.Name = "txtSendHName"
        Me.txtSendHName.ReqularExpressionText = Nothing
        Me.txtSendHName.ReqularExpressionUse = False
        Me.txtSendHName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSendHName.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtSendHName.Size = New System.Drawing.Size(215, 25)
        Me.txtSendHName.TabIndex = 14
        Me.txtSendHName.TextDefault = ""
        Me.txtSendHName.UseExpressionKeyInCkeck = False
        Me.txtSendHName.UseFirstPluseChar = False
        Me.txtSendHName.UseTransferInputMode = False
        Me.txtSendHName.UseTranslatedString = True
        '
        'txtSendAddr
        '
        Me.txtSendAddr.AcceptsReturn = True
        Me.txtSendAddr.BackColor = System.Drawing.Color.White
        Me.txtSendAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendAddr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendAddr.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendAddr.CheckFirstCharUse = False
        Me.txtSendAddr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSendAddr.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendAddr.ForeColor = System.Drawing.Color.Blue
        Me.txtSendAddr.FormattedText = ""
        Me.txtSendAddr.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSendAddr.IsRequired = False
        Me.txtSendAddr.KeyinFillterUse = False
        Me.txtSendAddr.Location = New System.Drawing.Point(289, 98)
        Me.txtSendAddr.Mask = ""
        Me.txtSendAddr.MaskUse = False
        Me.txtSendAddr.MaxInputCharsInLine = 35
        Me.txtSendAddr.MaxInputLine = 1
        Me.txtSendAddr.MaxInputTotalChars = 0
        Me.txtSendAddr.MaxLength = 60
        Me.txtSendAddr.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtSendAddr.Name = "txtSendAddr"
        Me.txtSendAddr.ReqularExpressionText = Nothing
        Me.txtSendAddr.ReqularExpressionUse = False
        Me.txtSendAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSendAddr.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtSendAddr.Size = New System.Drawing.Size(471, 25)
        Me.txtSendAddr.TabIndex = 17
        Me.txtSendAddr.TextDefault = ""
        Me.txtSendAddr.UseExpressionKeyInCkeck = False
        Me.txtSendAddr.UseFirstPluseChar = False
        Me.txtSendAddr.UseTransferInputMode = False
        Me.txtSendAddr.UseTranslatedString = True
        '
        'txtSendMPhone
        '
        Me.txtSendMPhone.AcceptsReturn = True
        Me.txtSendMPhone.BackColor = System.Drawing.Color.White
        Me.txtSendMPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendMPhone.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendMPhone.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendMPhone.CheckFirstCharUse = False
        Me.txtSendMPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSendMPhone.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendMPhone.ForeColor = System.Drawing.Color.Blue
        Me.txtSendMPhone.FormattedText = ""
        Me.txtSendMPhone.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSendMPhone.IsRequired = False
        Me.txtSendMPhone.KeyinFillterUse = False
        Me.txtSendMPhone.Location = New System.Drawing.Point(56, 22)
        Me.txtSendMPhone.Mask = ""
        Me.txtSendMPhone.MaskUse = False
        Me.txtSendMPhone.MaxInputCharsInLine = 35
        Me.txtSendMPhone.MaxInputLine = 1
        Me.txtSendMPhone.MaxInputTotalChars = 0
        Me.txtSendMPhone.MaxLength = 14
        Me.txtSendMPhone.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.TEL_NUM
        Me.txtSendMPhone.Name = "txtSendMPhone"
        Me.txtSendMPhone.ReqularExpressionText = Nothing
        Me.txtSendMPhone.ReqularExpressionUse = False
        Me.txtSendMPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSendMPhone.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtSendMPhone.Size = New System.Drawing.Size(141, 25)
        Me.txtSendMPhone.TabIndex = 11
        Me.txtSendMPhone.TextDefault = ""
        Me.txtSendMPhone.UseExpressionKeyInCkeck = False
        Me.txtSendMPhone.UseFirstPluseChar = False
        Me.txtSendMPhone.UseTransferInputMode = False
        Me.txtSendMPhone.UseTranslatedString = True
        '
        'txtSendEmail
        '
        Me.txtSendEmail.AcceptsReturn = True
        Me.txtSendEmail.BackColor = System.Drawing.Color.White
        Me.txtSendEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendEmail.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtSendEmail.CheckFirstCharUse = False
        Me.txtSendEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSendEmail.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSendEmail.ForeColor = System.Drawing.Color.Blue
        Me.txtSendEmail.FormattedText = ""
        Me.txtSendEmail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSendEmail.IsRequired = False
        Me.txtSendEmail.KeyinFillterUse = True
        Me.txtSendEmail.Location = New System.Drawing.Point(278, 22)
        Me.txtSendEmail.Mask = ""
        Me.txtSendEmail.MaskUse = False
        Me.txtSendEmail.MaxInputCharsInLine = 35
        Me.txtSendEmail.MaxInputLine = 1
        Me.txtSendEmail.MaxInputTotalChars = 0
        Me.txtSendEmail.MaxLength = 35
        Me.txtSendEmail.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.EMail
        Me.txtSendEmail.Name = "txtSendEmail"
        Me.txtSendEmail.ReqularExpressionText = Nothing
        Me.txtSendEmail.ReqularExpressionUse = False
        Me.txtSendEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSendEmail.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtSendEmail.Size = New System.Drawing.Size(334, 25)
        Me.txtSendEmail.TabIndex = 12
        Me.txtSendEmail.TextDefault = ""
        Me.txtSendEmail.UseExpressionKeyInCkeck = False
        Me.txtSendEmail.UseFirstPluseChar = False
        Me.txtSendEmail.UseTransferInputMode = False
        Me.txtSendEmail.UseTranslatedString = True
        '
        'txtDetailPayMent
        '
        Me.txtDetailPayMent.AcceptsReturn = True
        Me.txtDetailPayMent.BackColor = System.Drawing.Color.White
        Me.txtDetailPayMent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDetailPayMent.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDetailPayMent.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtDetailPayMent.CheckFirstCharUse = False
        Me.txtDetailPayMent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDetailPayMent.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDetailPayMent.ForeColor = System.Drawing.Color.Blue
        Me.txtDetailPayMent.FormattedText = ""
        Me.txtDetailPayMent.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txtDetailPayMent.IsRequired = False
        Me.txtDetailPayMent.KeyinFillterUse = False
        Me.txtDetailPayMent.Location = New System.Drawing.Point(5, 20)
        Me.txtDetailPayMent.Mask = ""
        Me.txtDetailPayMent.MaskUse = False
        Me.txtDetailPayMent.MaxInputCharsInLine = 105
        Me.txtDetailPayMent.MaxInputLine = 1
        Me.txtDetailPayMent.MaxInputTotalChars = 0
        Me.txtDetailPayMent.MaxLength = 105
        Me.txtDetailPayMent.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.NONE
        Me.txtDetailPayMent.Name = "txtDetailPayMent"
        Me.txtDetailPayMent.ReqularExpressionText = Nothing
        Me.txtDetailPayMent.ReqularExpressionUse = False
        Me.txtDetailPayMent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDetailPayMent.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtDetailPayMent.Size = New System.Drawing.Size(891, 25)
        Me.txtDetailPayMent.TabIndex = 44
        Me.txtDetailPayMent.TextDefault = ""
        Me.txtDetailPayMent.UseExpressionKeyInCkeck = False
        Me.txtDetailPayMent.UseFirstPluseChar = False
        Me.txtDetailPayMent.UseTransferInputMode = False
        Me.txtDetailPayMent.UseTranslatedString = True
        '
        'txtCountryName2
        '
        Me.txtCountryName2.AcceptsReturn = True
        Me.txtCountryName2.BackColor = System.Drawing.Color.White
        Me.txtCountryName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCountryName2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCountryName2.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtCountryName2.CheckFirstCharUse = True
        Me.txtCountryName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCountryName2.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCountryName2.ForeColor = System.Drawing.Color.Blue
        Me.txtCountryName2.FormattedText = ""
        Me.txtCountryName2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCountryName2.IsRequired = False
        Me.txtCountryName2.KeyinFillterUse = False
        Me.txtCountryName2.Location = New System.Drawing.Point(274, 198)
        Me.txtCountryName2.Mask = ""
        Me.txtCountryName2.MaskUse = False
        Me.txtCountryName2.MaxInputCharsInLine = 24
        Me.txtCountryName2.MaxInputLine = 1
        Me.txtCountryName2.MaxInputTotalChars = 0
        Me.txtCountryName2.MaxLength = 24
        Me.txtCountryName2.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtCountryName2.Name = "txtCountryName2"
        Me.txtCountryName2.ReqularExpressionText = Nothing
        Me.txtCountryName2.ReqularExpressionUse = False
        Me.txtCountryName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCountryName2.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtCountryName2.Size = New System.Drawing.Size(270, 25)
        Me.txtCountryName2.TabIndex = 125
        Me.txtCountryName2.TextDefault = ""
        Me.txtCountryName2.UseExpressionKeyInCkeck = False
        Me.txtCountryName2.UseFirstPluseChar = False
        Me.txtCountryName2.UseTransferInputMode = False
        Me.txtCountryName2.UseTranslatedString = True
        '
        'txtCityName2
        '
        Me.txtCityName2.AcceptsReturn = True
        Me.txtCityName2.BackColor = System.Drawing.Color.White
        Me.txtCityName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCityName2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCityName2.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtCityName2.CheckFirstCharUse = True
        Me.txtCityName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCityName2.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCityName2.ForeColor = System.Drawing.Color.Blue
        Me.txtCityName2.FormattedText = ""
        Me.txtCityName2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCityName2.IsRequired = False
        Me.txtCityName2.KeyinFillterUse = False
        Me.txtCityName2.Location = New System.Drawing.Point(4, 198)
        Me.txtCityName2.Mask = ""
        Me.txtCityName2.MaskUse = False
        Me.txtCityName2.MaxInputCharsInLine = 28
        Me.txtCityName2.MaxInputLine = 1
        Me.txtCityName2.MaxInputTotalChars = 0
        Me.txtCityName2.MaxLength = 28
        Me.txtCityName2.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtCityName2.Name = "txtCityName2"
        Me.txtCityName2.ReqularExpressionText = Nothing
        Me.txtCityName2.ReqularExpressionUse = False
        Me.txtCityName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCityName2.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtCityName2.Size = New System.Drawing.Size(258, 25)
        Me.txtCityName2.TabIndex = 124
        Me.txtCityName2.TextDefault = ""
        Me.txtCityName2.UseExpressionKeyInCkeck = False
        Me.txtCityName2.UseFirstPluseChar = False
        Me.txtCityName2.UseTransferInputMode = False
        Me.txtCityName2.UseTranslatedString = True
        '
        'txtBeneEmail
        '
        Me.txtBeneEmail.AcceptsReturn = True
        Me.txtBeneEmail.BackColor = System.Drawing.Color.White
        Me.txtBeneEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneEmail.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtBeneEmail.CheckFirstCharUse = False
        Me.txtBeneEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneEmail.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneEmail.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneEmail.FormattedText = ""
        Me.txtBeneEmail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneEmail.IsRequired = False
        Me.txtBeneEmail.KeyinFillterUse = True
        Me.txtBeneEmail.Location = New System.Drawing.Point(561, 198)
        Me.txtBeneEmail.Mask = ""
        Me.txtBeneEmail.MaskUse = False
        Me.txtBeneEmail.MaxInputCharsInLine = 35
        Me.txtBeneEmail.MaxInputLine = 1
        Me.txtBeneEmail.MaxInputTotalChars = 0
        Me.txtBeneEmail.MaxLength = 35
        Me.txtBeneEmail.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.EMail
        Me.txtBeneEmail.Name = "txtBeneEmail"
        Me.txtBeneEmail.ReqularExpressionText = Nothing
        Me.txtBeneEmail.ReqularExpressionUse = False
        Me.txtBeneEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneEmail.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneEmail.Size = New System.Drawing.Size(334, 25)
        Me.txtBeneEmail.TabIndex = 42
        Me.txtBeneEmail.TextDefault = ""
        Me.txtBeneEmail.UseExpressionKeyInCkeck = False
        Me.txtBeneEmail.UseFirstPluseChar = False
        Me.txtBeneEmail.UseTransferInputMode = False
        Me.txtBeneEmail.UseTranslatedString = True
        '
        'txtBeneName1
        '
        Me.txtBeneName1.AcceptsReturn = True
        Me.txtBeneName1.BackColor = System.Drawing.Color.LightGreen
        Me.txtBeneName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneName1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneName1.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtBeneName1.CheckFirstCharUse = False
        Me.txtBeneName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneName1.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneName1.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneName1.FormattedText = ""
        Me.txtBeneName1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneName1.IsRequired = True
        Me.txtBeneName1.KeyinFillterUse = True
        Me.txtBeneName1.Location = New System.Drawing.Point(2, 40)
        Me.txtBeneName1.Mask = ""
        Me.txtBeneName1.MaskUse = False
        Me.txtBeneName1.MaxInputCharsInLine = 68
        Me.txtBeneName1.MaxInputLine = 1
        Me.txtBeneName1.MaxInputTotalChars = 68
        Me.txtBeneName1.MaxLength = 68
        Me.txtBeneName1.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneName1.Name = "txtBeneName1"
        Me.txtBeneName1.ReqularExpressionText = Nothing
        Me.txtBeneName1.ReqularExpressionUse = False
        Me.txtBeneName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneName1.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneName1.Size = New System.Drawing.Size(893, 25)
        Me.txtBeneName1.TabIndex = 37
        Me.txtBeneName1.TextDefault = ""
        Me.txtBeneName1.UseExpressionKeyInCkeck = False
        Me.txtBeneName1.UseFirstPluseChar = False
        Me.txtBeneName1.UseTransferInputMode = False
        Me.txtBeneName1.UseTranslatedString = True
        '
        'txtRelationBenef
        '
        Me.txtRelationBenef.AcceptsReturn = True
        Me.txtRelationBenef.BackColor = System.Drawing.Color.White
        Me.txtRelationBenef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRelationBenef.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtRelationBenef.CheckFirstCharUse = False
        Me.txtRelationBenef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRelationBenef.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRelationBenef.ForeColor = System.Drawing.Color.Blue
        Me.txtRelationBenef.FormattedText = ""
        Me.txtRelationBenef.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txtRelationBenef.IsRequired = False
        Me.txtRelationBenef.KeyinFillterUse = False
        Me.txtRelationBenef.Location = New System.Drawing.Point(561, 95)
        Me.txtRelationBenef.Mask = ""
        Me.txtRelationBenef.MaskUse = False
        Me.txtRelationBenef.MaxInputCharsInLine = 35
        Me.txtRelationBenef.MaxInputLine = 1
        Me.txtRelationBenef.MaxInputTotalChars = 0
        Me.txtRelationBenef.MaxLength = 35
        Me.txtRelationBenef.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.NONE
        Me.txtRelationBenef.Name = "txtRelationBenef"
        Me.txtRelationBenef.ReqularExpressionText = Nothing
        Me.txtRelationBenef.ReqularExpressionUse = False
        Me.txtRelationBenef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRelationBenef.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtRelationBenef.Size = New System.Drawing.Size(334, 25)
        Me.txtRelationBenef.TabIndex = 41
        Me.txtRelationBenef.TextDefault = ""
        Me.txtRelationBenef.UseExpressionKeyInCkeck = False
        Me.txtRelationBenef.UseFirstPluseChar = False
        Me.txtRelationBenef.UseTransferInputMode = False
        Me.txtRelationBenef.UseTranslatedString = True
        '
        'txtBeneAddr
        '
        Me.txtBeneAddr.AcceptsReturn = True
        Me.txtBeneAddr.BackColor = System.Drawing.Color.White
        Me.txtBeneAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneAddr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneAddr.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtBeneAddr.CheckFirstCharUse = True
        Me.txtBeneAddr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneAddr.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneAddr.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneAddr.FormattedText = ""
        Me.txtBeneAddr.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneAddr.IsRequired = False
        Me.txtBeneAddr.KeyinFillterUse = False
        Me.txtBeneAddr.Location = New System.Drawing.Point(4, 96)
        Me.txtBeneAddr.Mask = ""
        Me.txtBeneAddr.MaskUse = False
        Me.txtBeneAddr.MaxInputCharsInLine = 35
        Me.txtBeneAddr.MaxInputLine = 1
        Me.txtBeneAddr.MaxInputTotalChars = 0
        Me.txtBeneAddr.MaxLength = 35
        Me.txtBeneAddr.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneAddr.Name = "txtBeneAddr"
        Me.txtBeneAddr.ReqularExpressionText = Nothing
        Me.txtBeneAddr.ReqularExpressionUse = False
        Me.txtBeneAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneAddr.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneAddr.Size = New System.Drawing.Size(539, 25)
        Me.txtBeneAddr.TabIndex = 38
        Me.txtBeneAddr.TextDefault = ""
        Me.txtBeneAddr.UseExpressionKeyInCkeck = False
        Me.txtBeneAddr.UseFirstPluseChar = False
        Me.txtBeneAddr.UseTransferInputMode = False
        Me.txtBeneAddr.UseTranslatedString = True
        '
        'txtBeneAddr1
        '
        Me.txtBeneAddr1.AcceptsReturn = True
        Me.txtBeneAddr1.BackColor = System.Drawing.Color.White
        Me.txtBeneAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneAddr1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneAddr1.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtBeneAddr1.CheckFirstCharUse = True
        Me.txtBeneAddr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneAddr1.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneAddr1.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneAddr1.FormattedText = ""
        Me.txtBeneAddr1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneAddr1.IsRequired = False
        Me.txtBeneAddr1.KeyinFillterUse = False
        Me.txtBeneAddr1.Location = New System.Drawing.Point(5, 139)
        Me.txtBeneAddr1.Mask = ""
        Me.txtBeneAddr1.MaskUse = False
        Me.txtBeneAddr1.MaxInputCharsInLine = 35
        Me.txtBeneAddr1.MaxInputLine = 1
        Me.txtBeneAddr1.MaxInputTotalChars = 0
        Me.txtBeneAddr1.MaxLength = 35
        Me.txtBeneAddr1.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneAddr1.Name = "txtBeneAddr1"
        Me.txtBeneAddr1.ReqularExpressionText = Nothing
        Me.txtBeneAddr1.ReqularExpressionUse = False
        Me.txtBeneAddr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneAddr1.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneAddr1.Size = New System.Drawing.Size(539, 25)
        Me.txtBeneAddr1.TabIndex = 39
        Me.txtBeneAddr1.TextDefault = ""
        Me.txtBeneAddr1.UseExpressionKeyInCkeck = False
        Me.txtBeneAddr1.UseFirstPluseChar = False
        Me.txtBeneAddr1.UseTransferInputMode = False
        Me.txtBeneAddr1.UseTranslatedString = True
        '
        'txtBeneBankName
        '
        Me.txtBeneBankName.AcceptsReturn = True
        Me.txtBeneBankName.BackColor = System.Drawing.Color.White
        Me.txtBeneBankName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneBankName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneBankName.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtBeneBankName.CheckFirstCharUse = True
        Me.txtBeneBankName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneBankName.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneBankName.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneBankName.FormattedText = ""
        Me.txtBeneBankName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneBankName.IsRequired = False
        Me.txtBeneBankName.KeyinFillterUse = False
        Me.txtBeneBankName.Location = New System.Drawing.Point(8, 41)
        Me.txtBeneBankName.Mask = ""
        Me.txtBeneBankName.MaskUse = False
        Me.txtBeneBankName.MaxInputCharsInLine = 50
        Me.txtBeneBankName.MaxInputLine = 1
        Me.txtBeneBankName.MaxInputTotalChars = 0
        Me.txtBeneBankName.MaxLength = 70
        Me.txtBeneBankName.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneBankName.Name = "txtBeneBankName"
        Me.txtBeneBankName.ReqularExpressionText = Nothing
        Me.txtBeneBankName.ReqularExpressionUse = False
        Me.txtBeneBankName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneBankName.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneBankName.Size = New System.Drawing.Size(651, 25)
        Me.txtBeneBankName.TabIndex = 29
        Me.txtBeneBankName.TextDefault = ""
        Me.txtBeneBankName.UseExpressionKeyInCkeck = False
        Me.txtBeneBankName.UseFirstPluseChar = False
        Me.txtBeneBankName.UseTransferInputMode = False
        Me.txtBeneBankName.UseTranslatedString = True
        '
        'txtBeneBankAddr2
        '
        Me.txtBeneBankAddr2.AcceptsReturn = True
        Me.txtBeneBankAddr2.BackColor = System.Drawing.Color.White
        Me.txtBeneBankAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneBankAddr2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneBankAddr2.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtBeneBankAddr2.CheckFirstCharUse = True
        Me.txtBeneBankAddr2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneBankAddr2.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneBankAddr2.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneBankAddr2.FormattedText = ""
        Me.txtBeneBankAddr2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneBankAddr2.IsRequired = False
        Me.txtBeneBankAddr2.KeyinFillterUse = False
        Me.txtBeneBankAddr2.Location = New System.Drawing.Point(8, 159)
        Me.txtBeneBankAddr2.Mask = ""
        Me.txtBeneBankAddr2.MaskUse = False
        Me.txtBeneBankAddr2.MaxInputCharsInLine = 35
        Me.txtBeneBankAddr2.MaxInputLine = 1
        Me.txtBeneBankAddr2.MaxInputTotalChars = 0
        Me.txtBeneBankAddr2.MaxLength = 45
        Me.txtBeneBankAddr2.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneBankAddr2.Name = "txtBeneBankAddr2"
        Me.txtBeneBankAddr2.ReqularExpressionText = Nothing
        Me.txtBeneBankAddr2.ReqularExpressionUse = False
        Me.txtBeneBankAddr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneBankAddr2.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneBankAddr2.Size = New System.Drawing.Size(433, 25)
        Me.txtBeneBankAddr2.TabIndex = 33
        Me.txtBeneBankAddr2.TextDefault = ""
        Me.txtBeneBankAddr2.UseExpressionKeyInCkeck = False
        Me.txtBeneBankAddr2.UseFirstPluseChar = False
        Me.txtBeneBankAddr2.UseTransferInputMode = False
        Me.txtBeneBankAddr2.UseTranslatedString = True
        '
        'txtBeneBankAddr1
        '
        Me.txtBeneBankAddr1.AcceptsReturn = True
        Me.txtBeneBankAddr1.BackColor = System.Drawing.Color.White
        Me.txtBeneBankAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneBankAddr1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneBankAddr1.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtBeneBankAddr1.CheckFirstCharUse = True
        Me.txtBeneBankAddr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneBankAddr1.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneBankAddr1.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneBankAddr1.FormattedText = ""
        Me.txtBeneBankAddr1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneBankAddr1.IsRequired = False
        Me.txtBeneBankAddr1.KeyinFillterUse = False
        Me.txtBeneBankAddr1.Location = New System.Drawing.Point(8, 128)
        Me.txtBeneBankAddr1.Mask = ""
        Me.txtBeneBankAddr1.MaskUse = False
        Me.txtBeneBankAddr1.MaxInputCharsInLine = 35
        Me.txtBeneBankAddr1.MaxInputLine = 1
        Me.txtBeneBankAddr1.MaxInputTotalChars = 0
        Me.txtBeneBankAddr1.MaxLength = 35
        Me.txtBeneBankAddr1.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneBankAddr1.Name = "txtBeneBankAddr1"
        Me.txtBeneBankAddr1.ReqularExpressionText = Nothing
        Me.txtBeneBankAddr1.ReqularExpressionUse = False
        Me.txtBeneBankAddr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneBankAddr1.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneBankAddr1.Size = New System.Drawing.Size(433, 25)
        Me.txtBeneBankAddr1.TabIndex = 32
        Me.txtBeneBankAddr1.TextDefault = ""
        Me.txtBeneBankAddr1.UseExpressionKeyInCkeck = False
        Me.txtBeneBankAddr1.UseFirstPluseChar = False
        Me.txtBeneBankAddr1.UseTransferInputMode = False
        Me.txtBeneBankAddr1.UseTranslatedString = True
        '
        'txtBeneSwiftBic
        '
        Me.txtBeneSwiftBic.AcceptsReturn = True
        Me.txtBeneSwiftBic.BackColor = System.Drawing.Color.White
        Me.txtBeneSwiftBic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneSwiftBic.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneSwiftBic.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtBeneSwiftBic.CheckFirstCharUse = False
        Me.txtBeneSwiftBic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneSwiftBic.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneSwiftBic.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneSwiftBic.FormattedText = ""
        Me.txtBeneSwiftBic.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneSwiftBic.IsRequired = False
        Me.txtBeneSwiftBic.KeyinFillterUse = False
        Me.txtBeneSwiftBic.Location = New System.Drawing.Point(667, 41)
        Me.txtBeneSwiftBic.Mask = ""
        Me.txtBeneSwiftBic.MaskUse = False
        Me.txtBeneSwiftBic.MaxInputCharsInLine = 24
        Me.txtBeneSwiftBic.MaxInputLine = 1
        Me.txtBeneSwiftBic.MaxInputTotalChars = 0
        Me.txtBeneSwiftBic.MaxLength = 24
        Me.txtBeneSwiftBic.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneSwiftBic.Name = "txtBeneSwiftBic"
        Me.txtBeneSwiftBic.ReqularExpressionText = Nothing
        Me.txtBeneSwiftBic.ReqularExpressionUse = False
        Me.txtBeneSwiftBic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneSwiftBic.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneSwiftBic.Size = New System.Drawing.Size(234, 25)
        Me.txtBeneSwiftBic.TabIndex = 30
        Me.txtBeneSwiftBic.TextDefault = ""
        Me.txtBeneSwiftBic.UseExpressionKeyInCkeck = False
        Me.txtBeneSwiftBic.UseFirstPluseChar = False
        Me.txtBeneSwiftBic.UseTransferInputMode = False
        Me.txtBeneSwiftBic.UseTranslatedString = True
        '
        'txtBeneBankAddr
        '
        Me.txtBeneBankAddr.AcceptsReturn = True
        Me.txtBeneBankAddr.BackColor = System.Drawing.Color.White
        Me.txtBeneBankAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneBankAddr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneBankAddr.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtBeneBankAddr.CheckFirstCharUse = True
        Me.txtBeneBankAddr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneBankAddr.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneBankAddr.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneBankAddr.FormattedText = ""
        Me.txtBeneBankAddr.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneBankAddr.IsRequired = False
        Me.txtBeneBankAddr.KeyinFillterUse = False
        Me.txtBeneBankAddr.Location = New System.Drawing.Point(8, 97)
        Me.txtBeneBankAddr.Mask = ""
        Me.txtBeneBankAddr.MaskUse = False
        Me.txtBeneBankAddr.MaxInputCharsInLine = 35
        Me.txtBeneBankAddr.MaxInputLine = 1
        Me.txtBeneBankAddr.MaxInputTotalChars = 0
        Me.txtBeneBankAddr.MaxLength = 35
        Me.txtBeneBankAddr.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtBeneBankAddr.Name = "txtBeneBankAddr"
        Me.txtBeneBankAddr.ReqularExpressionText = Nothing
        Me.txtBeneBankAddr.ReqularExpressionUse = False
        Me.txtBeneBankAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneBankAddr.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneBankAddr.Size = New System.Drawing.Size(433, 25)
        Me.txtBeneBankAddr.TabIndex = 31
        Me.txtBeneBankAddr.TextDefault = ""
        Me.txtBeneBankAddr.UseExpressionKeyInCkeck = False
        Me.txtBeneBankAddr.UseFirstPluseChar = False
        Me.txtBeneBankAddr.UseTransferInputMode = False
        Me.txtBeneBankAddr.UseTranslatedString = True
        '
        'txtCountryName
        '
        Me.txtCountryName.AcceptsReturn = True
        Me.txtCountryName.BackColor = System.Drawing.Color.White
        Me.txtCountryName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCountryName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCountryName.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtCountryName.CheckFirstCharUse = True
        Me.txtCountryName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCountryName.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCountryName.ForeColor = System.Drawing.Color.Blue
        Me.txtCountryName.FormattedText = ""
        Me.txtCountryName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCountryName.IsRequired = False
        Me.txtCountryName.KeyinFillterUse = False
        Me.txtCountryName.Location = New System.Drawing.Point(453, 159)
        Me.txtCountryName.Mask = ""
        Me.txtCountryName.MaskUse = False
        Me.txtCountryName.MaxInputCharsInLine = 35
        Me.txtCountryName.MaxInputLine = 1
        Me.txtCountryName.MaxInputTotalChars = 0
        Me.txtCountryName.MaxLength = 35
        Me.txtCountryName.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtCountryName.Name = "txtCountryName"
        Me.txtCountryName.ReqularExpressionText = Nothing
        Me.txtCountryName.ReqularExpressionUse = False
        Me.txtCountryName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCountryName.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtCountryName.Size = New System.Drawing.Size(325, 25)
        Me.txtCountryName.TabIndex = 36
        Me.txtCountryName.TextDefault = ""
        Me.txtCountryName.UseExpressionKeyInCkeck = False
        Me.txtCountryName.UseFirstPluseChar = False
        Me.txtCountryName.UseTransferInputMode = False
        Me.txtCountryName.UseTranslatedString = True
        '
        'txtCityName
        '
        Me.txtCityName.AcceptsReturn = True
        Me.txtCityName.BackColor = System.Drawing.Color.White
        Me.txtCityName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCityName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCityName.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.NumAllow
        Me.txtCityName.CheckFirstCharUse = True
        Me.txtCityName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCityName.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCityName.ForeColor = System.Drawing.Color.Blue
        Me.txtCityName.FormattedText = ""
        Me.txtCityName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCityName.IsRequired = False
        Me.txtCityName.KeyinFillterUse = False
        Me.txtCityName.Location = New System.Drawing.Point(453, 97)
        Me.txtCityName.Mask = ""
        Me.txtCityName.MaskUse = False
        Me.txtCityName.MaxInputCharsInLine = 28
        Me.txtCityName.MaxInputLine = 1
        Me.txtCityName.MaxInputTotalChars = 0
        Me.txtCityName.MaxLength = 28
        Me.txtCityName.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtCityName.Name = "txtCityName"
        Me.txtCityName.ReqularExpressionText = Nothing
        Me.txtCityName.ReqularExpressionUse = False
        Me.txtCityName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCityName.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtCityName.Size = New System.Drawing.Size(325, 25)
        Me.txtCityName.TabIndex = 35
        Me.txtCityName.TextDefault = ""
        Me.txtCityName.UseExpressionKeyInCkeck = False
        Me.txtCityName.UseFirstPluseChar = False
        Me.txtCityName.UseTransferInputMode = False
        Me.txtCityName.UseTranslatedString = True
        '
        'txtBeneAcNo
        '
        Me.txtBeneAcNo.AcceptsReturn = True
        Me.txtBeneAcNo.BackColor = System.Drawing.Color.White
        Me.txtBeneAcNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBeneAcNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneAcNo.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.EngAllow
        Me.txtBeneAcNo.CheckFirstCharUse = True
        Me.txtBeneAcNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBeneAcNo.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBeneAcNo.ForeColor = System.Drawing.Color.Blue
        Me.txtBeneAcNo.FormattedText = ""
        Me.txtBeneAcNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBeneAcNo.IsRequired = False
        Me.txtBeneAcNo.KeyinFillterUse = False
        Me.txtBeneAcNo.Location = New System.Drawing.Point(6, 209)
        Me.txtBeneAcNo.Mask = ""
        Me.txtBeneAcNo.MaskUse = False
        Me.txtBeneAcNo.MaxInputCharsInLine = 35
        Me.txtBeneAcNo.MaxInputLine = 1
        Me.txtBeneAcNo.MaxInputTotalChars = 0
        Me.txtBeneAcNo.MaxLength = 35
        Me.txtBeneAcNo.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.NUM_LETTER
        Me.txtBeneAcNo.Name = "txtBeneAcNo"
        Me.txtBeneAcNo.ReqularExpressionText = Nothing
        Me.txtBeneAcNo.ReqularExpressionUse = False
        Me.txtBeneAcNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBeneAcNo.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtBeneAcNo.Size = New System.Drawing.Size(325, 25)
        Me.txtBeneAcNo.TabIndex = 34
        Me.txtBeneAcNo.TextDefault = ""
        Me.txtBeneAcNo.UseExpressionKeyInCkeck = False
        Me.txtBeneAcNo.UseFirstPluseChar = False
        Me.txtBeneAcNo.UseTransferInputMode = False
        Me.txtBeneAcNo.UseTranslatedString = True
        '
        'txtReimSwiftBic
        '
        Me.txtReimSwiftBic.AcceptsReturn = True
        Me.txtReimSwiftBic.BackColor = System.Drawing.Color.White
        Me.txtReimSwiftBic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReimSwiftBic.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReimSwiftBic.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtReimSwiftBic.CheckFirstCharUse = False
        Me.txtReimSwiftBic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReimSwiftBic.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReimSwiftBic.ForeColor = System.Drawing.Color.Blue
        Me.txtReimSwiftBic.FormattedText = ""
        Me.txtReimSwiftBic.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtReimSwiftBic.IsRequired = False
        Me.txtReimSwiftBic.KeyinFillterUse = False
        Me.txtReimSwiftBic.Location = New System.Drawing.Point(667, 38)
        Me.txtReimSwiftBic.Mask = ""
        Me.txtReimSwiftBic.MaskUse = False
        Me.txtReimSwiftBic.MaxInputCharsInLine = 24
        Me.txtReimSwiftBic.MaxInputLine = 1
        Me.txtReimSwiftBic.MaxInputTotalChars = 0
        Me.txtReimSwiftBic.MaxLength = 24
        Me.txtReimSwiftBic.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtReimSwiftBic.Name = "txtReimSwiftBic"
        Me.txtReimSwiftBic.ReqularExpressionText = Nothing
        Me.txtReimSwiftBic.ReqularExpressionUse = False
        Me.txtReimSwiftBic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReimSwiftBic.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtReimSwiftBic.Size = New System.Drawing.Size(236, 25)
        Me.txtReimSwiftBic.TabIndex = 28
        Me.txtReimSwiftBic.TextDefault = ""
        Me.txtReimSwiftBic.UseExpressionKeyInCkeck = False
        Me.txtReimSwiftBic.UseFirstPluseChar = False
        Me.txtReimSwiftBic.UseTransferInputMode = False
        Me.txtReimSwiftBic.UseTranslatedString = True
        '
        'txtReimBankName
        '
        Me.txtReimBankName.AcceptsReturn = True
        Me.txtReimBankName.BackColor = System.Drawing.Color.White
        Me.txtReimBankName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReimBankName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReimBankName.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtReimBankName.CheckFirstCharUse = False
        Me.txtReimBankName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReimBankName.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReimBankName.ForeColor = System.Drawing.Color.Blue
        Me.txtReimBankName.FormattedText = ""
        Me.txtReimBankName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtReimBankName.IsRequired = False
        Me.txtReimBankName.KeyinFillterUse = False
        Me.txtReimBankName.Location = New System.Drawing.Point(10, 38)
        Me.txtReimBankName.Mask = ""
        Me.txtReimBankName.MaskUse = False
        Me.txtReimBankName.MaxInputCharsInLine = 68
        Me.txtReimBankName.MaxInputLine = 1
        Me.txtReimBankName.MaxInputTotalChars = 0
        Me.txtReimBankName.MaxLength = 68
        Me.txtReimBankName.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.ENG_KOR
        Me.txtReimBankName.Name = "txtReimBankName"
        Me.txtReimBankName.ReqularExpressionText = Nothing
        Me.txtReimBankName.ReqularExpressionUse = False
        Me.txtReimBankName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReimBankName.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtReimBankName.Size = New System.Drawing.Size(651, 25)
        Me.txtReimBankName.TabIndex = 27
        Me.txtReimBankName.TextDefault = ""
        Me.txtReimBankName.UseExpressionKeyInCkeck = False
        Me.txtReimBankName.UseFirstPluseChar = False
        Me.txtReimBankName.UseTransferInputMode = False
        Me.txtReimBankName.UseTranslatedString = True
        '
        'curExAmount
        '
        Me.curExAmount.AmountLength = 13
        Me.curExAmount.AutoSize = True
        Me.curExAmount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.curExAmount.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.curExAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.curExAmount.CurrencyData = ""
        Me.curExAmount.DecimalLength = 0
        Me.curExAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.curExAmount.Location = New System.Drawing.Point(181, 34)
        Me.curExAmount.Margin = New System.Windows.Forms.Padding(0)
        Me.curExAmount.Name = "curExAmount"
        Me.curExAmount.Size = New System.Drawing.Size(260, 25)
        Me.curExAmount.TabIndex = 20
        '
        'curWonAmount
        '
        Me.curWonAmount.AmountLength = 13
        Me.curWonAmount.AutoSize = True
        Me.curWonAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.curWonAmount.CurrencyData = ""
        Me.curWonAmount.DecimalLength = 0
        Me.curWonAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.curWonAmount.Location = New System.Drawing.Point(483, 34)
        Me.curWonAmount.Margin = New System.Windows.Forms.Padding(0)
        Me.curWonAmount.Name = "curWonAmount"
        Me.curWonAmount.Size = New System.Drawing.Size(260, 25)
        Me.curWonAmount.TabIndex = 21
        '
        'txtPayReason
        '
        Me.txtPayReason.AcceptsReturn = True
        Me.txtPayReason.BackColor = System.Drawing.Color.White
        Me.txtPayReason.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPayReason.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPayReason.CheckFirstCharMod = FENVELIX.VisUserInterfaceForm.CInputType.CheckFirstCharMode.SpaceAllow
        Me.txtPayReason.CheckFirstCharUse = False
        Me.txtPayReason.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPayReason.Font = New System.Drawing.Font("굴림체", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayReason.ForeColor = System.Drawing.Color.Blue
        Me.txtPayReason.FormattedText = ""
        Me.txtPayReason.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txtPayReason.IsRequired = False
        Me.txtPayReason.KeyinFillterUse = False
        Me.txtPayReason.Location = New System.Drawing.Point(5, 20)
        Me.txtPayReason.Mask = ""
        Me.txtPayReason.MaskUse = False
        Me.txtPayReason.MaxInputCharsInLine = 110
        Me.txtPayReason.MaxInputLine = 1
        Me.txtPayReason.MaxInputTotalChars = 0
        Me.txtPayReason.MaxLength = 0
        Me.txtPayReason.Mode = FENVELIX.VisUserInterfaceForm.CInputType.InputMode.NONE
        Me.txtPayReason.Name = "txtPayReason"
        Me.txtPayReason.ReqularExpressionText = Nothing
        Me.txtPayReason.ReqularExpressionUse = False
        Me.txtPayReason.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPayReason.SerialType = FENVELIX.VisUserInterfaceForm.CInputType.SerialType.NONE
        Me.txtPayReason.Size = New System.Drawing.Size(877, 25)
        Me.txtPayReason.TabIndex = 43
        Me.txtPayReason.TextDefault = ""
        Me.txtPayReason.UseExpressionKeyInCkeck = False
        Me.txtPayReason.UseFirstPluseChar = False
        Me.txtPayReason.UseTransferInputMode = False
        Me.txtPayReason.UseTranslatedString = True
        '
        'ucRemittance
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.panBody)
        Me.Name = "ucRemittance"
        Me.Size = New System.Drawing.Size(925, 1833)
        Me.panBody.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.fraBody2.ResumeLayout(False)
        Me.fraBody2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.grpNotify.ResumeLayout(False)
        Me.grpNotify.PerformLayout()
        Me.fraBody1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.fraBody3.ResumeLayout(False)
        Me.fraBody3.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.fraBody4.ResumeLayout(False)
        Me.fraBody4.PerformLayout()
        CType(Me.cmdSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
