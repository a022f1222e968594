Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents pnlSchedule As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents pnlEatMeal As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btnMealCancel As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents pnlHome As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpMain As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEatMeal As System.Windows.Forms.Button
    Friend WithEvents tbpRest As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents btnChangeSchedule As System.Windows.Forms.Button
    Friend WithEvents btnSchedCancel As System.Windows.Forms.Button
    Friend WithEvents pnlEmergency As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbxCarbs As System.Windows.Forms.TextBox
    Friend WithEvents btnCarbsDown As System.Windows.Forms.Button
    Friend WithEvents btnCarbsUp As System.Windows.Forms.Button
    Friend WithEvents lblDoseLong As System.Windows.Forms.Label
    Friend WithEvents lblDose As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSleep As System.Windows.Forms.Button
    Friend WithEvents pnlGraph As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnViewLevel As System.Windows.Forms.Button
    Friend WithEvents cbxLevelView As System.Windows.Forms.ComboBox
    Friend WithEvents lbxSchedules As System.Windows.Forms.ListBox
    Friend WithEvents lblNewRate As System.Windows.Forms.Label
    Friend WithEvents btnSchedDone As System.Windows.Forms.Button
    Friend WithEvents btnEmergency As System.Windows.Forms.Button
    Friend WithEvents lblNewRateTitle As System.Windows.Forms.Label
    Friend WithEvents btnMessageCancel As System.Windows.Forms.Button
    Friend WithEvents btnLevelsDone As System.Windows.Forms.Button
    Friend WithEvents btnDeliver As System.Windows.Forms.Button
    Friend WithEvents cbxMealType As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As OpenNETCF.Windows.Forms.DateTimePicker
    Friend WithEvents btnSendMessage As System.Windows.Forms.Button
    Friend WithEvents btnCallCancel As System.Windows.Forms.Button
    Friend WithEvents pnlSendMessage As System.Windows.Forms.Panel
    Friend WithEvents btnMessageSend As System.Windows.Forms.Button
    Friend WithEvents lblCurrentRate As System.Windows.Forms.Label
    Friend WithEvents MainMenu3 As System.Windows.Forms.MainMenu
    Friend WithEvents btnCall As System.Windows.Forms.Button
    Friend WithEvents btnCallDoctor As System.Windows.Forms.Button
    Friend WithEvents btnCall911 As System.Windows.Forms.Button
    Friend WithEvents tbxMessageSubject As System.Windows.Forms.TextBox
    Friend WithEvents tbxPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents tbxPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents tbxPhone As System.Windows.Forms.TextBox
    Friend WithEvents btnAttach As System.Windows.Forms.Button
    Friend WithEvents tbxMessageBody As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrentRateTitle As System.Windows.Forms.Label
    Friend WithEvents tbxMessageEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnAdjust As System.Windows.Forms.Button
    Friend WithEvents btnCorrectiveDose As System.Windows.Forms.Button
    Friend WithEvents btnStatus As System.Windows.Forms.Button
    Friend WithEvents btnSendGraph As System.Windows.Forms.Button
    Friend WithEvents btnViewGraph As System.Windows.Forms.Button
    Friend WithEvents pnlNotify As System.Windows.Forms.Panel
    Friend WithEvents tmrNotify As System.Windows.Forms.Timer
    Friend WithEvents btnNotify2 As System.Windows.Forms.Button
    Friend WithEvents btnNotify1 As System.Windows.Forms.Button
    Friend WithEvents btnIgnore As System.Windows.Forms.Button
    Friend WithEvents sndPlease As OpenNETCF.Windows.Forms.SoundPlayer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pnlSleep As System.Windows.Forms.Panel
    Friend WithEvents lblSleep As System.Windows.Forms.Label
    Friend WithEvents tmrEnable As System.Windows.Forms.Timer
    Friend WithEvents btnAwake As System.Windows.Forms.Button


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnlSchedule = New System.Windows.Forms.Panel()
        Me.lblCurrentRate = New System.Windows.Forms.Label()
        Me.lblNewRate = New System.Windows.Forms.Label()
        Me.lblNewRateTitle = New System.Windows.Forms.Label()
        Me.lblCurrentRateTitle = New System.Windows.Forms.Label()
        Me.lbxSchedules = New System.Windows.Forms.ListBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.btnSchedCancel = New System.Windows.Forms.Button()
        Me.btnSchedDone = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pnlEatMeal = New System.Windows.Forms.Panel()
        Me.lblDose = New System.Windows.Forms.Label()
        Me.cbxMealType = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblDoseLong = New System.Windows.Forms.Label()
        Me.btnCarbsDown = New System.Windows.Forms.Button()
        Me.btnCarbsUp = New System.Windows.Forms.Button()
        Me.tbxCarbs = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnMealCancel = New System.Windows.Forms.Button()
        Me.btnDeliver = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pnlSendMessage = New System.Windows.Forms.Panel()
        Me.btnViewGraph = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnAttach = New System.Windows.Forms.Button()
        Me.tbxMessageBody = New System.Windows.Forms.TextBox()
        Me.tbxMessageSubject = New System.Windows.Forms.TextBox()
        Me.tbxMessageEmail = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnMessageCancel = New System.Windows.Forms.Button()
        Me.btnMessageSend = New System.Windows.Forms.Button()
        Me.pnlHome = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tbpMain = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSleep = New System.Windows.Forms.Button()
        Me.btnChangeSchedule = New System.Windows.Forms.Button()
        Me.btnEatMeal = New System.Windows.Forms.Button()
        Me.tbpRest = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnSendMessage = New System.Windows.Forms.Button()
        Me.btnEmergency = New System.Windows.Forms.Button()
        Me.btnCorrectiveDose = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnAdjust = New System.Windows.Forms.Button()
        Me.btnStatus = New System.Windows.Forms.Button()
        Me.btnViewLevel = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.pnlEmergency = New System.Windows.Forms.Panel()
        Me.btnCall = New System.Windows.Forms.Button()
        Me.tbxPhone = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnCallDoctor = New System.Windows.Forms.Button()
        Me.btnCall911 = New System.Windows.Forms.Button()
        Me.btnCallCancel = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pnlNotify = New System.Windows.Forms.Panel()
        Me.btnIgnore = New System.Windows.Forms.Button()
        Me.btnNotify1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnNotify2 = New System.Windows.Forms.Button()
        Me.pnlGraph = New System.Windows.Forms.Panel()
        Me.DateTimePicker1 = New OpenNETCF.Windows.Forms.DateTimePicker()
        Me.cbxLevelView = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnSendGraph = New System.Windows.Forms.Button()
        Me.btnLevelsDone = New System.Windows.Forms.Button()
        Me.MainMenu3 = New System.Windows.Forms.MainMenu()
        Me.tbxPhone2 = New System.Windows.Forms.TextBox()
        Me.tbxPhone1 = New System.Windows.Forms.TextBox()
        Me.tmrNotify = New System.Windows.Forms.Timer()
        Me.sndPlease = New OpenNETCF.Windows.Forms.SoundPlayer()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlSleep = New System.Windows.Forms.Panel()
        Me.lblSleep = New System.Windows.Forms.Label()
        Me.tmrEnable = New System.Windows.Forms.Timer()
        Me.btnAwake = New System.Windows.Forms.Button()
        '
        'pnlSchedule
        '
        Me.pnlSchedule.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.pnlSchedule.Controls.Add(Me.lblCurrentRate)
        Me.pnlSchedule.Controls.Add(Me.lblNewRate)
        Me.pnlSchedule.Controls.Add(Me.lblNewRateTitle)
        Me.pnlSchedule.Controls.Add(Me.lblCurrentRateTitle)
        Me.pnlSchedule.Controls.Add(Me.lbxSchedules)
        Me.pnlSchedule.Controls.Add(Me.Panel10)
        Me.pnlSchedule.Controls.Add(Me.btnSchedCancel)
        Me.pnlSchedule.Controls.Add(Me.btnSchedDone)
        Me.pnlSchedule.Controls.Add(Me.Label38)
        Me.pnlSchedule.Location = New System.Drawing.Point(500, 0)
        Me.pnlSchedule.Size = New System.Drawing.Size(240, 295)
        '
        'lblCurrentRate
        '
        Me.lblCurrentRate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular)
        Me.lblCurrentRate.Location = New System.Drawing.Point(125, 40)
        Me.lblCurrentRate.Size = New System.Drawing.Size(105, 20)
        Me.lblCurrentRate.Text = "***"
        '
        'lblNewRate
        '
        Me.lblNewRate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular)
        Me.lblNewRate.Location = New System.Drawing.Point(125, 64)
        Me.lblNewRate.Size = New System.Drawing.Size(105, 20)
        Me.lblNewRate.Text = "***"
        Me.lblNewRate.Visible = False
        '
        'lblNewRateTitle
        '
        Me.lblNewRateTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblNewRateTitle.Location = New System.Drawing.Point(25, 64)
        Me.lblNewRateTitle.Size = New System.Drawing.Size(100, 24)
        Me.lblNewRateTitle.Text = "New Basal Rate:"
        Me.lblNewRateTitle.Visible = False
        '
        'lblCurrentRateTitle
        '
        Me.lblCurrentRateTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.lblCurrentRateTitle.Location = New System.Drawing.Point(9, 40)
        Me.lblCurrentRateTitle.Size = New System.Drawing.Size(120, 24)
        Me.lblCurrentRateTitle.Text = "Current Basal Rate:"
        '
        'lbxSchedules
        '
        Me.lbxSchedules.Location = New System.Drawing.Point(10, 110)
        Me.lbxSchedules.Size = New System.Drawing.Size(220, 128)
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(100, Byte), CType(255, Byte))
        Me.Panel10.Controls.Add(Me.Label36)
        Me.Panel10.Size = New System.Drawing.Size(240, 30)
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(3, 5)
        Me.Label36.Size = New System.Drawing.Size(205, 25)
        Me.Label36.Text = "Change My Schedule"
        '
        'btnSchedCancel
        '
        Me.btnSchedCancel.Location = New System.Drawing.Point(10, 255)
        Me.btnSchedCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnSchedCancel.Text = "Cancel"
        '
        'btnSchedDone
        '
        Me.btnSchedDone.Enabled = False
        Me.btnSchedDone.Location = New System.Drawing.Point(150, 255)
        Me.btnSchedDone.Size = New System.Drawing.Size(80, 30)
        Me.btnSchedDone.Text = "Change"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.Label38.Location = New System.Drawing.Point(8, 88)
        Me.Label38.Size = New System.Drawing.Size(214, 16)
        Me.Label38.Text = "Select a Schedule below:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlEatMeal
        '
        Me.pnlEatMeal.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.pnlEatMeal.Controls.Add(Me.lblDose)
        Me.pnlEatMeal.Controls.Add(Me.cbxMealType)
        Me.pnlEatMeal.Controls.Add(Me.Label32)
        Me.pnlEatMeal.Controls.Add(Me.lblDoseLong)
        Me.pnlEatMeal.Controls.Add(Me.btnCarbsDown)
        Me.pnlEatMeal.Controls.Add(Me.btnCarbsUp)
        Me.pnlEatMeal.Controls.Add(Me.tbxCarbs)
        Me.pnlEatMeal.Controls.Add(Me.Panel9)
        Me.pnlEatMeal.Controls.Add(Me.Label30)
        Me.pnlEatMeal.Controls.Add(Me.btnMealCancel)
        Me.pnlEatMeal.Controls.Add(Me.btnDeliver)
        Me.pnlEatMeal.Controls.Add(Me.Label31)
        Me.pnlEatMeal.Location = New System.Drawing.Point(250, 0)
        Me.pnlEatMeal.Size = New System.Drawing.Size(240, 295)
        '
        'lblDose
        '
        Me.lblDose.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular)
        Me.lblDose.Location = New System.Drawing.Point(55, 150)
        Me.lblDose.Size = New System.Drawing.Size(150, 21)
        Me.lblDose.Text = "4 units"
        '
        'cbxMealType
        '
        Me.cbxMealType.Items.Add("Other")
        Me.cbxMealType.Items.Add("Breakfast")
        Me.cbxMealType.Items.Add("Lunch")
        Me.cbxMealType.Items.Add("Dinner")
        Me.cbxMealType.Location = New System.Drawing.Point(95, 216)
        Me.cbxMealType.Size = New System.Drawing.Size(112, 22)
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular)
        Me.Label32.Location = New System.Drawing.Point(10, 216)
        Me.Label32.Size = New System.Drawing.Size(95, 24)
        Me.Label32.Text = "Meal Type:"
        '
        'lblDoseLong
        '
        Me.lblDoseLong.Location = New System.Drawing.Point(10, 175)
        Me.lblDoseLong.Size = New System.Drawing.Size(192, 20)
        Me.lblDoseLong.Text = "40g of carbs times 1/10"
        '
        'btnCarbsDown
        '
        Me.btnCarbsDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.btnCarbsDown.Location = New System.Drawing.Point(80, 111)
        Me.btnCarbsDown.Size = New System.Drawing.Size(24, 20)
        Me.btnCarbsDown.Text = "D"
        '
        'btnCarbsUp
        '
        Me.btnCarbsUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular)
        Me.btnCarbsUp.Location = New System.Drawing.Point(80, 90)
        Me.btnCarbsUp.Size = New System.Drawing.Size(24, 21)
        Me.btnCarbsUp.Text = "U"
        '
        'tbxCarbs
        '
        Me.tbxCarbs.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular)
        Me.tbxCarbs.Location = New System.Drawing.Point(10, 90)
        Me.tbxCarbs.MaxLength = 3
        Me.tbxCarbs.Size = New System.Drawing.Size(72, 41)
        Me.tbxCarbs.Text = "40"
        Me.tbxCarbs.WordWrap = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(100, Byte), CType(255, Byte))
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Size = New System.Drawing.Size(240, 30)
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(3, 5)
        Me.Label29.Size = New System.Drawing.Size(205, 25)
        Me.Label29.Text = "Eat a Meal"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular)
        Me.Label30.Location = New System.Drawing.Point(10, 150)
        Me.Label30.Size = New System.Drawing.Size(64, 21)
        Me.Label30.Text = "Dose:"
        '
        'btnMealCancel
        '
        Me.btnMealCancel.Location = New System.Drawing.Point(10, 255)
        Me.btnMealCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnMealCancel.Text = "Cancel"
        '
        'btnDeliver
        '
        Me.btnDeliver.Enabled = False
        Me.btnDeliver.Location = New System.Drawing.Point(150, 255)
        Me.btnDeliver.Size = New System.Drawing.Size(80, 30)
        Me.btnDeliver.Text = "Deliver"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular)
        Me.Label31.Location = New System.Drawing.Point(10, 40)
        Me.Label31.Size = New System.Drawing.Size(214, 40)
        Me.Label31.Text = "Enter carbohydrate amount below:"
        '
        'pnlSendMessage
        '
        Me.pnlSendMessage.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.pnlSendMessage.Controls.Add(Me.btnViewGraph)
        Me.pnlSendMessage.Controls.Add(Me.Label34)
        Me.pnlSendMessage.Controls.Add(Me.Label33)
        Me.pnlSendMessage.Controls.Add(Me.btnAttach)
        Me.pnlSendMessage.Controls.Add(Me.tbxMessageBody)
        Me.pnlSendMessage.Controls.Add(Me.tbxMessageSubject)
        Me.pnlSendMessage.Controls.Add(Me.tbxMessageEmail)
        Me.pnlSendMessage.Controls.Add(Me.Panel11)
        Me.pnlSendMessage.Controls.Add(Me.btnMessageCancel)
        Me.pnlSendMessage.Controls.Add(Me.btnMessageSend)
        Me.pnlSendMessage.Location = New System.Drawing.Point(750, 310)
        Me.pnlSendMessage.Size = New System.Drawing.Size(240, 270)
        '
        'btnViewGraph
        '
        Me.btnViewGraph.Location = New System.Drawing.Point(110, 200)
        Me.btnViewGraph.Size = New System.Drawing.Size(95, 24)
        Me.btnViewGraph.Text = "View Graph"
        Me.btnViewGraph.Visible = False
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(15, 65)
        Me.Label34.Size = New System.Drawing.Size(64, 24)
        Me.Label34.Text = "Subject:"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(15, 40)
        Me.Label33.Size = New System.Drawing.Size(64, 24)
        Me.Label33.Text = "Email:"
        '
        'btnAttach
        '
        Me.btnAttach.Location = New System.Drawing.Point(10, 200)
        Me.btnAttach.Size = New System.Drawing.Size(95, 24)
        Me.btnAttach.Text = "Attach Graph"
        '
        'tbxMessageBody
        '
        Me.tbxMessageBody.AcceptsTab = True
        Me.tbxMessageBody.Location = New System.Drawing.Point(10, 90)
        Me.tbxMessageBody.Multiline = True
        Me.tbxMessageBody.Size = New System.Drawing.Size(220, 105)
        Me.tbxMessageBody.Text = ""
        '
        'tbxMessageSubject
        '
        Me.tbxMessageSubject.Location = New System.Drawing.Point(80, 65)
        Me.tbxMessageSubject.Size = New System.Drawing.Size(150, 22)
        Me.tbxMessageSubject.Text = ""
        '
        'tbxMessageEmail
        '
        Me.tbxMessageEmail.Location = New System.Drawing.Point(80, 40)
        Me.tbxMessageEmail.Size = New System.Drawing.Size(150, 22)
        Me.tbxMessageEmail.Text = "***"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(100, Byte), CType(255, Byte))
        Me.Panel11.Controls.Add(Me.Label39)
        Me.Panel11.Size = New System.Drawing.Size(240, 30)
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(3, 5)
        Me.Label39.Size = New System.Drawing.Size(205, 25)
        Me.Label39.Text = "Send a Message"
        '
        'btnMessageCancel
        '
        Me.btnMessageCancel.Location = New System.Drawing.Point(10, 230)
        Me.btnMessageCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnMessageCancel.Text = "Cancel"
        '
        'btnMessageSend
        '
        Me.btnMessageSend.Enabled = False
        Me.btnMessageSend.Location = New System.Drawing.Point(150, 230)
        Me.btnMessageSend.Size = New System.Drawing.Size(80, 30)
        Me.btnMessageSend.Text = "Send"
        '
        'pnlHome
        '
        Me.pnlHome.Controls.Add(Me.TabControl1)
        Me.pnlHome.Size = New System.Drawing.Size(240, 296)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbpMain)
        Me.TabControl1.Controls.Add(Me.tbpRest)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1030, 296)
        '
        'tbpMain
        '
        Me.tbpMain.Controls.Add(Me.Panel1)
        Me.tbpMain.Location = New System.Drawing.Point(4, 4)
        Me.tbpMain.Size = New System.Drawing.Size(1022, 267)
        Me.tbpMain.Text = "Main"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnSleep)
        Me.Panel1.Controls.Add(Me.btnChangeSchedule)
        Me.Panel1.Controls.Add(Me.btnEatMeal)
        Me.Panel1.Size = New System.Drawing.Size(240, 290)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 23)
        Me.Label1.Size = New System.Drawing.Size(208, 20)
        Me.Label1.Text = "What do you want to do?"
        '
        'btnSleep
        '
        Me.btnSleep.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnSleep.Location = New System.Drawing.Point(40, 207)
        Me.btnSleep.Size = New System.Drawing.Size(160, 40)
        Me.btnSleep.Text = "Go to Sleep"
        '
        'btnChangeSchedule
        '
        Me.btnChangeSchedule.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnChangeSchedule.Location = New System.Drawing.Point(40, 135)
        Me.btnChangeSchedule.Size = New System.Drawing.Size(160, 40)
        Me.btnChangeSchedule.Text = "Change My Schedule"
        '
        'btnEatMeal
        '
        Me.btnEatMeal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEatMeal.Location = New System.Drawing.Point(40, 63)
        Me.btnEatMeal.Size = New System.Drawing.Size(160, 40)
        Me.btnEatMeal.Text = "Eat a Meal"
        '
        'tbpRest
        '
        Me.tbpRest.Controls.Add(Me.Panel5)
        Me.tbpRest.Controls.Add(Me.Button18)
        Me.tbpRest.Location = New System.Drawing.Point(4, 4)
        Me.tbpRest.Size = New System.Drawing.Size(1022, 267)
        Me.tbpRest.Text = "Advanced"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.Panel5.Controls.Add(Me.btnSendMessage)
        Me.Panel5.Controls.Add(Me.btnEmergency)
        Me.Panel5.Controls.Add(Me.btnCorrectiveDose)
        Me.Panel5.Controls.Add(Me.btnView)
        Me.Panel5.Controls.Add(Me.btnAdjust)
        Me.Panel5.Controls.Add(Me.btnStatus)
        Me.Panel5.Controls.Add(Me.btnViewLevel)
        Me.Panel5.Size = New System.Drawing.Size(384, 290)
        '
        'btnSendMessage
        '
        Me.btnSendMessage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.btnSendMessage.Location = New System.Drawing.Point(16, 120)
        Me.btnSendMessage.Size = New System.Drawing.Size(200, 26)
        Me.btnSendMessage.Text = "Send Message"
        '
        'btnEmergency
        '
        Me.btnEmergency.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.btnEmergency.Location = New System.Drawing.Point(16, 188)
        Me.btnEmergency.Size = New System.Drawing.Size(200, 26)
        Me.btnEmergency.Text = "Make Emergency Call"
        '
        'btnCorrectiveDose
        '
        Me.btnCorrectiveDose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.btnCorrectiveDose.Location = New System.Drawing.Point(16, 18)
        Me.btnCorrectiveDose.Size = New System.Drawing.Size(200, 26)
        Me.btnCorrectiveDose.Text = "Deliver Corrective Dose"
        '
        'btnView
        '
        Me.btnView.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.btnView.Location = New System.Drawing.Point(16, 154)
        Me.btnView.Size = New System.Drawing.Size(200, 26)
        Me.btnView.Text = "View Messages"
        '
        'btnAdjust
        '
        Me.btnAdjust.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.btnAdjust.Location = New System.Drawing.Point(16, 226)
        Me.btnAdjust.Size = New System.Drawing.Size(200, 26)
        Me.btnAdjust.Text = "Adjust Preferences"
        '
        'btnStatus
        '
        Me.btnStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.btnStatus.Location = New System.Drawing.Point(16, 86)
        Me.btnStatus.Size = New System.Drawing.Size(200, 26)
        Me.btnStatus.Text = "Device Status"
        '
        'btnViewLevel
        '
        Me.btnViewLevel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.btnViewLevel.Location = New System.Drawing.Point(16, 52)
        Me.btnViewLevel.Size = New System.Drawing.Size(200, 26)
        Me.btnViewLevel.Text = "View My Levels"
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button18.Location = New System.Drawing.Point(295, 117)
        Me.Button18.Size = New System.Drawing.Size(192, 32)
        Me.Button18.Text = "Button18"
        '
        'pnlEmergency
        '
        Me.pnlEmergency.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.pnlEmergency.Controls.Add(Me.btnCall)
        Me.pnlEmergency.Controls.Add(Me.tbxPhone)
        Me.pnlEmergency.Controls.Add(Me.Label16)
        Me.pnlEmergency.Controls.Add(Me.btnCallDoctor)
        Me.pnlEmergency.Controls.Add(Me.btnCall911)
        Me.pnlEmergency.Controls.Add(Me.btnCallCancel)
        Me.pnlEmergency.Controls.Add(Me.Panel13)
        Me.pnlEmergency.Location = New System.Drawing.Point(250, 312)
        Me.pnlEmergency.Size = New System.Drawing.Size(240, 270)
        '
        'btnCall
        '
        Me.btnCall.Enabled = False
        Me.btnCall.Location = New System.Drawing.Point(152, 190)
        Me.btnCall.Size = New System.Drawing.Size(80, 30)
        Me.btnCall.Text = "Call"
        '
        'tbxPhone
        '
        Me.tbxPhone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.tbxPhone.Location = New System.Drawing.Point(56, 160)
        Me.tbxPhone.Size = New System.Drawing.Size(176, 21)
        Me.tbxPhone.Text = ""
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(10, 160)
        Me.Label16.Size = New System.Drawing.Size(54, 20)
        Me.Label16.Text = "Other:"
        '
        'btnCallDoctor
        '
        Me.btnCallDoctor.Location = New System.Drawing.Point(8, 48)
        Me.btnCallDoctor.Size = New System.Drawing.Size(224, 40)
        Me.btnCallDoctor.Text = "Call Doctor"
        '
        'btnCall911
        '
        Me.btnCall911.Location = New System.Drawing.Point(8, 100)
        Me.btnCall911.Size = New System.Drawing.Size(224, 40)
        Me.btnCall911.Text = "Call 911"
        '
        'btnCallCancel
        '
        Me.btnCallCancel.Location = New System.Drawing.Point(10, 230)
        Me.btnCallCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnCallCancel.Text = "Cancel"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(100, Byte), CType(255, Byte))
        Me.Panel13.Controls.Add(Me.Label22)
        Me.Panel13.Size = New System.Drawing.Size(240, 30)
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(3, 5)
        Me.Label22.Size = New System.Drawing.Size(205, 25)
        Me.Label22.Text = "Emergency Call"
        '
        'pnlNotify
        '
        Me.pnlNotify.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.pnlNotify.Controls.Add(Me.btnIgnore)
        Me.pnlNotify.Controls.Add(Me.btnNotify1)
        Me.pnlNotify.Controls.Add(Me.Label13)
        Me.pnlNotify.Controls.Add(Me.Label12)
        Me.pnlNotify.Controls.Add(Me.Label11)
        Me.pnlNotify.Controls.Add(Me.Label5)
        Me.pnlNotify.Controls.Add(Me.Label10)
        Me.pnlNotify.Controls.Add(Me.Label9)
        Me.pnlNotify.Controls.Add(Me.Label6)
        Me.pnlNotify.Controls.Add(Me.Label3)
        Me.pnlNotify.Controls.Add(Me.Panel3)
        Me.pnlNotify.Controls.Add(Me.btnNotify2)
        Me.pnlNotify.Location = New System.Drawing.Point(500, 310)
        Me.pnlNotify.Size = New System.Drawing.Size(240, 295)
        '
        'btnIgnore
        '
        Me.btnIgnore.Enabled = False
        Me.btnIgnore.Location = New System.Drawing.Point(104, 264)
        Me.btnIgnore.Size = New System.Drawing.Size(128, 24)
        Me.btnIgnore.Text = "Ignore for 5 min"
        '
        'btnNotify1
        '
        Me.btnNotify1.Enabled = False
        Me.btnNotify1.Location = New System.Drawing.Point(9, 168)
        Me.btnNotify1.Size = New System.Drawing.Size(222, 24)
        Me.btnNotify1.Text = "Change Schedule"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 200)
        Me.Label13.Size = New System.Drawing.Size(224, 32)
        Me.Label13.Text = "2. To quickly lower glucose levels, deliver a corrective bolus dose"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 128)
        Me.Label12.Size = New System.Drawing.Size(224, 32)
        Me.Label12.Text = "1. To gradually lower glucose levels, choose a higher basal insulin rate"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline)
        Me.Label11.Location = New System.Drawing.Point(8, 96)
        Me.Label11.Size = New System.Drawing.Size(216, 24)
        Me.Label11.Text = "Ways to Lower Your Glucose Level"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Size = New System.Drawing.Size(136, 24)
        Me.Label5.Text = "your target maximum:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 56)
        Me.Label10.Size = New System.Drawing.Size(60, 24)
        Me.Label10.Text = "exceeds"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(144, 40)
        Me.Label9.Size = New System.Drawing.Size(64, 24)
        Me.Label9.Text = "200"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(144, 64)
        Me.Label6.Size = New System.Drawing.Size(64, 24)
        Me.Label6.Text = "150"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.Text = "Your glucose level:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(100, Byte), CType(255, Byte))
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Size = New System.Drawing.Size(240, 30)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 5)
        Me.Label4.Size = New System.Drawing.Size(205, 25)
        Me.Label4.Text = "Notification: High Glucose"
        '
        'btnNotify2
        '
        Me.btnNotify2.Enabled = False
        Me.btnNotify2.Location = New System.Drawing.Point(10, 234)
        Me.btnNotify2.Size = New System.Drawing.Size(222, 24)
        Me.btnNotify2.Text = "Deliver Dose"
        '
        'pnlGraph
        '
        Me.pnlGraph.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.pnlGraph.Controls.Add(Me.DateTimePicker1)
        Me.pnlGraph.Controls.Add(Me.cbxLevelView)
        Me.pnlGraph.Controls.Add(Me.Label7)
        Me.pnlGraph.Controls.Add(Me.Panel6)
        Me.pnlGraph.Controls.Add(Me.btnSendGraph)
        Me.pnlGraph.Controls.Add(Me.btnLevelsDone)
        Me.pnlGraph.Location = New System.Drawing.Point(5, 310)
        Me.pnlGraph.Size = New System.Drawing.Size(240, 295)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarForeColor = System.Drawing.SystemColors.ControlText
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.SystemColors.Window
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DateTimePicker1.CalendarTrailingForeColor = System.Drawing.SystemColors.GrayText
        Me.DateTimePicker1.CustomFormat = Nothing
        Me.DateTimePicker1.Format = OpenNETCF.Windows.Forms.DateTimePickerFormat.Long
        Me.DateTimePicker1.Location = New System.Drawing.Point(136, 40)
        Me.DateTimePicker1.MaxDate = New Date(9990, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.ShowCheckBox = False
        Me.DateTimePicker1.ShowUpDown = False
        Me.DateTimePicker1.Size = New System.Drawing.Size(96, 24)
        Me.DateTimePicker1.Text = "DateTimePicker1"
        Me.DateTimePicker1.Value = New Date(2004, 11, 17, 18, 20, 9, 359)
        '
        'cbxLevelView
        '
        Me.cbxLevelView.Items.Add("Day")
        Me.cbxLevelView.Items.Add("Week")
        Me.cbxLevelView.Items.Add("Month")
        Me.cbxLevelView.Location = New System.Drawing.Point(48, 40)
        Me.cbxLevelView.Size = New System.Drawing.Size(80, 22)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(8, 40)
        Me.Label7.Size = New System.Drawing.Size(40, 24)
        Me.Label7.Text = "View:"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(100, Byte), CType(255, Byte))
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Size = New System.Drawing.Size(240, 30)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 5)
        Me.Label8.Size = New System.Drawing.Size(205, 25)
        Me.Label8.Text = "View My Levels"
        '
        'btnSendGraph
        '
        Me.btnSendGraph.Location = New System.Drawing.Point(8, 256)
        Me.btnSendGraph.Size = New System.Drawing.Size(128, 30)
        Me.btnSendGraph.Text = "Send this Graph"
        '
        'btnLevelsDone
        '
        Me.btnLevelsDone.Location = New System.Drawing.Point(152, 256)
        Me.btnLevelsDone.Size = New System.Drawing.Size(80, 30)
        Me.btnLevelsDone.Text = "Done"
        '
        'tbxPhone2
        '
        Me.tbxPhone2.Location = New System.Drawing.Point(96, 160)
        Me.tbxPhone2.MaxLength = 3
        Me.tbxPhone2.Size = New System.Drawing.Size(30, 22)
        Me.tbxPhone2.Text = ""
        '
        'tbxPhone1
        '
        Me.tbxPhone1.Location = New System.Drawing.Point(56, 160)
        Me.tbxPhone1.MaxLength = 3
        Me.tbxPhone1.Size = New System.Drawing.Size(30, 22)
        Me.tbxPhone1.Text = ""
        '
        'tmrNotify
        '
        Me.tmrNotify.Interval = 60000
        '
        'sndPlease
        '
        Me.sndPlease.SoundLocation = "windows/Alarm1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(100, Byte), CType(255, Byte))
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Size = New System.Drawing.Size(240, 30)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(3, 5)
        Me.Label14.Size = New System.Drawing.Size(205, 25)
        Me.Label14.Text = "Sleep"
        '
        'pnlSleep
        '
        Me.pnlSleep.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(155, Byte), CType(255, Byte))
        Me.pnlSleep.Controls.Add(Me.lblSleep)
        Me.pnlSleep.Controls.Add(Me.Panel4)
        Me.pnlSleep.Controls.Add(Me.btnAwake)
        Me.pnlSleep.Location = New System.Drawing.Point(750, 0)
        Me.pnlSleep.Size = New System.Drawing.Size(240, 295)
        '
        'lblSleep
        '
        Me.lblSleep.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular)
        Me.lblSleep.Location = New System.Drawing.Point(10, 100)
        Me.lblSleep.Size = New System.Drawing.Size(206, 56)
        Me.lblSleep.Text = "Sleep mode is not fully implemented."
        '
        'tmrEnable
        '
        Me.tmrEnable.Interval = 2000
        '
        'btnAwake
        '
        Me.btnAwake.Location = New System.Drawing.Point(10, 256)
        Me.btnAwake.Size = New System.Drawing.Size(220, 30)
        Me.btnAwake.Text = "Awake"
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(240, 296)
        Me.Controls.Add(Me.pnlSleep)
        Me.Controls.Add(Me.pnlGraph)
        Me.Controls.Add(Me.pnlNotify)
        Me.Controls.Add(Me.pnlEmergency)
        Me.Controls.Add(Me.pnlHome)
        Me.Controls.Add(Me.pnlSendMessage)
        Me.Controls.Add(Me.pnlEatMeal)
        Me.Controls.Add(Me.pnlSchedule)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular)
        Me.Menu = Me.MainMenu3
        Me.Text = "VELVILIX"

    End Sub

End Class
