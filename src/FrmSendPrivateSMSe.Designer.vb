<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSendPrivateSMSe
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
        Me.components = New System.ComponentModel.Container()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TsCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lstletters = New System.Windows.Forms.ListBox()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnInsert = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioEnd = New System.Windows.Forms.RadioButton()
        Me.CmbNumbers = New System.Windows.Forms.ComboBox()
        Me.cmbColumns = New System.Windows.Forms.ComboBox()
        Me.Radioarabic = New System.Windows.Forms.RadioButton()
        Me.MsgTextBox = New System.Windows.Forms.TextBox()
        Me.BtnAddSender = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbSender = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RdSendLater = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DtTime = New System.Windows.Forms.DateTimePicker()
        Me.dtDate = New System.Windows.Forms.DateTimePicker()
        Me.RdSendNow = New System.Windows.Forms.RadioButton()
        Me.chkRemoveRepeated = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LabelTotNum = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblmsgNumber = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.lblCharacter = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dgvReport = New System.Windows.Forms.DataGridView()
        Me.ColNumbersCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColeDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColViewNumbers = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnStopSending = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Lavender
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.TsCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 353)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(428, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(91, 17)
        Me.ToolStripStatusLabel1.Text = "عدد الأرقام المدخلة"
        Me.ToolStripStatusLabel1.Visible = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel2.Text = ":"
        Me.ToolStripStatusLabel2.Visible = False
        '
        'TsCount
        '
        Me.TsCount.Name = "TsCount"
        Me.TsCount.Size = New System.Drawing.Size(19, 17)
        Me.TsCount.Text = "15"
        Me.TsCount.Visible = False
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripSeparator1, Me.SaveToolStripButton, Me.toolStripSeparator, Me.MnuSave, Me.ToolStripSeparator2, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator4, Me.ToolStripButton4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(428, 39)
        Me.BindingNavigator1.TabIndex = 2
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.edit_clear32
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(102, 36)
        Me.ToolStripButton3.Text = "تفريغ الحقول"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SaveToolStripButton.Image = My.Resources.Resources.send_email32
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(121, 36)
        Me.SaveToolStripButton.Text = "إرسال الرسالة"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'MnuSave
        '
        Me.MnuSave.Image = My.Resources.Resources.save32
        Me.MnuSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MnuSave.Name = "MnuSave"
        Me.MnuSave.Size = New System.Drawing.Size(155, 36)
        Me.MnuSave.Text = "حفظ الرسالة بدون إرسال"
        Me.MnuSave.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator2.Visible = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.email_send_Saved32
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(112, 36)
        Me.ToolStripButton2.Text = "الرسائل المعلقة"
        Me.ToolStripButton2.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator3.Visible = False
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.letter48
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(123, 36)
        Me.ToolStripButton1.Text = "الرسائل المحفوظة"
        Me.ToolStripButton1.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator4.Visible = False
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.button_cancel32
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(67, 36)
        Me.ToolStripButton4.Text = "إغلاق"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lstletters)
        Me.GroupBox4.Controls.Add(Me.txtTo)
        Me.GroupBox4.Controls.Add(Me.txtFrom)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.BtnInsert)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.RadioEnd)
        Me.GroupBox4.Controls.Add(Me.CmbNumbers)
        Me.GroupBox4.Controls.Add(Me.cmbColumns)
        Me.GroupBox4.Controls.Add(Me.Radioarabic)
        Me.GroupBox4.Controls.Add(Me.MsgTextBox)
        Me.GroupBox4.Controls.Add(Me.BtnAddSender)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.cmbSender)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(410, 303)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "الرسالة"
        '
        'lstletters
        '
        Me.lstletters.BackColor = System.Drawing.Color.Lavender
        Me.lstletters.ColumnWidth = 30
        Me.lstletters.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lstletters.ForeColor = System.Drawing.Color.Navy
        Me.lstletters.FormattingEnabled = True
        Me.lstletters.ItemHeight = 14
        Me.lstletters.Items.AddRange(New Object() {" A", " B", " C", " D", " E", " F", " G", " H", " I", " J", " K", " L", " M", " N", " O", " P", " Q", " R", " S", " T", " U", " V", " W", " X", " Y", " Z"})
        Me.lstletters.Location = New System.Drawing.Point(4, 124)
        Me.lstletters.MultiColumn = True
        Me.lstletters.Name = "lstletters"
        Me.lstletters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstletters.Size = New System.Drawing.Size(400, 32)
        Me.lstletters.TabIndex = 4
        '
        'txtTo
        '
        Me.txtTo.Location = New System.Drawing.Point(238, 71)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(61, 20)
        Me.txtTo.TabIndex = 2
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(238, 46)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(61, 20)
        Me.txtFrom.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(305, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "إلى السطـــــــــــــــر"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(305, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "مـــن الـسـطـــــــــــر"
        '
        'BtnInsert
        '
        Me.BtnInsert.Location = New System.Drawing.Point(105, 69)
        Me.BtnInsert.Name = "BtnInsert"
        Me.BtnInsert.Size = New System.Drawing.Size(83, 23)
        Me.BtnInsert.TabIndex = 12
        Me.BtnInsert.Text = "معاينة الأرقام"
        Me.BtnInsert.UseVisualStyleBackColor = True
        Me.BtnInsert.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(305, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "عمود أرقام الجـــــوال"
        '
        'RadioEnd
        '
        Me.RadioEnd.AutoSize = True
        Me.RadioEnd.Location = New System.Drawing.Point(59, 278)
        Me.RadioEnd.Name = "RadioEnd"
        Me.RadioEnd.Size = New System.Drawing.Size(61, 17)
        Me.RadioEnd.TabIndex = 3
        Me.RadioEnd.Text = "إنجليزى"
        Me.RadioEnd.UseVisualStyleBackColor = True
        Me.RadioEnd.Visible = False
        '
        'CmbNumbers
        '
        Me.CmbNumbers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNumbers.FormattingEnabled = True
        Me.CmbNumbers.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.CmbNumbers.Location = New System.Drawing.Point(238, 19)
        Me.CmbNumbers.Name = "CmbNumbers"
        Me.CmbNumbers.Size = New System.Drawing.Size(61, 21)
        Me.CmbNumbers.TabIndex = 0
        '
        'cmbColumns
        '
        Me.cmbColumns.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColumns.FormattingEnabled = True
        Me.cmbColumns.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cmbColumns.Location = New System.Drawing.Point(162, 46)
        Me.cmbColumns.Name = "cmbColumns"
        Me.cmbColumns.Size = New System.Drawing.Size(51, 21)
        Me.cmbColumns.TabIndex = 11
        Me.cmbColumns.Visible = False
        '
        'Radioarabic
        '
        Me.Radioarabic.AutoSize = True
        Me.Radioarabic.Checked = True
        Me.Radioarabic.Location = New System.Drawing.Point(126, 278)
        Me.Radioarabic.Name = "Radioarabic"
        Me.Radioarabic.Size = New System.Drawing.Size(51, 17)
        Me.Radioarabic.TabIndex = 3
        Me.Radioarabic.TabStop = True
        Me.Radioarabic.Text = "عربى"
        Me.Radioarabic.UseVisualStyleBackColor = True
        Me.Radioarabic.Visible = False
        '
        'MsgTextBox
        '
        Me.MsgTextBox.Location = New System.Drawing.Point(4, 160)
        Me.MsgTextBox.MaxLength = 999999999
        Me.MsgTextBox.Multiline = True
        Me.MsgTextBox.Name = "MsgTextBox"
        Me.MsgTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.MsgTextBox.Size = New System.Drawing.Size(295, 105)
        Me.MsgTextBox.TabIndex = 5
        '
        'BtnAddSender
        '
        Me.BtnAddSender.Location = New System.Drawing.Point(192, 279)
        Me.BtnAddSender.Name = "BtnAddSender"
        Me.BtnAddSender.Size = New System.Drawing.Size(100, 23)
        Me.BtnAddSender.TabIndex = 5
        Me.BtnAddSender.Text = "أضف إسم مرسل"
        Me.BtnAddSender.UseVisualStyleBackColor = True
        Me.BtnAddSender.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(302, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "نـــص الـرســـــــالـــة"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(121, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "الـعــمــــــــــــــــــــود"
        Me.Label1.Visible = False
        '
        'cmbSender
        '
        Me.cmbSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSender.FormattingEnabled = True
        Me.cmbSender.Location = New System.Drawing.Point(105, 97)
        Me.cmbSender.Name = "cmbSender"
        Me.cmbSender.Size = New System.Drawing.Size(194, 21)
        Me.cmbSender.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(305, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "اســـم الــمــرســــل"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RdSendLater)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.RdSendNow)
        Me.GroupBox5.Location = New System.Drawing.Point(560, 491)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(357, 95)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "خيارات الإرسال"
        Me.GroupBox5.Visible = False
        '
        'RdSendLater
        '
        Me.RdSendLater.AutoSize = True
        Me.RdSendLater.Location = New System.Drawing.Point(195, 43)
        Me.RdSendLater.Name = "RdSendLater"
        Me.RdSendLater.Size = New System.Drawing.Size(129, 17)
        Me.RdSendLater.TabIndex = 0
        Me.RdSendLater.Text = "الإرسال فى وقت لاحق"
        Me.RdSendLater.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DtTime)
        Me.GroupBox6.Controls.Add(Me.dtDate)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Location = New System.Drawing.Point(28, 44)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(306, 49)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        '
        'DtTime
        '
        Me.DtTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DtTime.Location = New System.Drawing.Point(9, 22)
        Me.DtTime.Name = "DtTime"
        Me.DtTime.RightToLeftLayout = True
        Me.DtTime.ShowUpDown = True
        Me.DtTime.Size = New System.Drawing.Size(133, 20)
        Me.DtTime.TabIndex = 0
        '
        'dtDate
        '
        Me.dtDate.Location = New System.Drawing.Point(148, 22)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.RightToLeftLayout = True
        Me.dtDate.Size = New System.Drawing.Size(133, 20)
        Me.dtDate.TabIndex = 0
        '
        'RdSendNow
        '
        Me.RdSendNow.AutoSize = True
        Me.RdSendNow.Checked = True
        Me.RdSendNow.Location = New System.Drawing.Point(251, 18)
        Me.RdSendNow.Name = "RdSendNow"
        Me.RdSendNow.Size = New System.Drawing.Size(73, 17)
        Me.RdSendNow.TabIndex = 0
        Me.RdSendNow.TabStop = True
        Me.RdSendNow.Text = "إرسال الأن"
        Me.RdSendNow.UseVisualStyleBackColor = True
        '
        'chkRemoveRepeated
        '
        Me.chkRemoveRepeated.AutoSize = True
        Me.chkRemoveRepeated.Checked = True
        Me.chkRemoveRepeated.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRemoveRepeated.Location = New System.Drawing.Point(734, 448)
        Me.chkRemoveRepeated.Name = "chkRemoveRepeated"
        Me.chkRemoveRepeated.Size = New System.Drawing.Size(175, 17)
        Me.chkRemoveRepeated.TabIndex = 6
        Me.chkRemoveRepeated.Text = "حذف الأرقام المكررة عند الإرسال"
        Me.chkRemoveRepeated.UseVisualStyleBackColor = True
        Me.chkRemoveRepeated.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.LabelTotNum)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.lblmsgNumber)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.TextBox6)
        Me.GroupBox7.Controls.Add(Me.lblCharacter)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Location = New System.Drawing.Point(560, 371)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(357, 64)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "معلومات الإرسال"
        Me.GroupBox7.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(5, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "إحسب"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'LabelTotNum
        '
        Me.LabelTotNum.Location = New System.Drawing.Point(100, 35)
        Me.LabelTotNum.Name = "LabelTotNum"
        Me.LabelTotNum.ReadOnly = True
        Me.LabelTotNum.Size = New System.Drawing.Size(70, 20)
        Me.LabelTotNum.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(109, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "عدد الأرقام"
        '
        'lblmsgNumber
        '
        Me.lblmsgNumber.Location = New System.Drawing.Point(176, 35)
        Me.lblmsgNumber.Name = "lblmsgNumber"
        Me.lblmsgNumber.ReadOnly = True
        Me.lblmsgNumber.Size = New System.Drawing.Size(85, 20)
        Me.lblmsgNumber.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(189, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "عدد الرسائل"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(273, 41)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(10, 20)
        Me.TextBox6.TabIndex = 8
        Me.TextBox6.Visible = False
        '
        'lblCharacter
        '
        Me.lblCharacter.Location = New System.Drawing.Point(267, 35)
        Me.lblCharacter.Name = "lblCharacter"
        Me.lblCharacter.ReadOnly = True
        Me.lblCharacter.Size = New System.Drawing.Size(74, 20)
        Me.lblCharacter.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(248, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "عدد الحروف المتبقية"
        Me.Label9.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(280, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "عدد الحروف"
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.dgvReport)
        Me.Panel1.Controls.Add(Me.BtnStopSending)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(6, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(423, 296)
        Me.Panel1.TabIndex = 13
        Me.Panel1.Visible = False
        '
        'dgvReport
        '
        Me.dgvReport.AllowUserToAddRows = False
        Me.dgvReport.AllowUserToDeleteRows = False
        Me.dgvReport.BackgroundColor = System.Drawing.Color.NavajoWhite
        Me.dgvReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNumbersCount, Me.ColStatus, Me.ColeDate, Me.ColViewNumbers})
        Me.dgvReport.Location = New System.Drawing.Point(2, 31)
        Me.dgvReport.Name = "dgvReport"
        Me.dgvReport.ReadOnly = True
        Me.dgvReport.Size = New System.Drawing.Size(415, 258)
        Me.dgvReport.TabIndex = 14
        '
        'ColNumbersCount
        '
        Me.ColNumbersCount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColNumbersCount.DataPropertyName = "Number"
        Me.ColNumbersCount.HeaderText = "الرقم"
        Me.ColNumbersCount.Name = "ColNumbersCount"
        Me.ColNumbersCount.ReadOnly = True
        '
        'ColStatus
        '
        Me.ColStatus.DataPropertyName = "Status"
        Me.ColStatus.HeaderText = "الحالة"
        Me.ColStatus.Name = "ColStatus"
        Me.ColStatus.ReadOnly = True
        Me.ColStatus.Width = 130
        '
        'ColeDate
        '
        Me.ColeDate.DataPropertyName = "DateTime"
        Me.ColeDate.HeaderText = "التاريخ"
        Me.ColeDate.Name = "ColeDate"
        Me.ColeDate.ReadOnly = True
        '
        'ColViewNumbers
        '
        Me.ColViewNumbers.HeaderText = "عرض الأرقام"
        Me.ColViewNumbers.Name = "ColViewNumbers"
        Me.ColViewNumbers.ReadOnly = True
        Me.ColViewNumbers.Text = "عرض الأرقام"
        Me.ColViewNumbers.ToolTipText = "عرض الأرقام"
        Me.ColViewNumbers.UseColumnTextForButtonValue = True
        Me.ColViewNumbers.Visible = False
        Me.ColViewNumbers.Width = 80
        '
        'BtnStopSending
        '
        Me.BtnStopSending.Image = My.Resources.Resources.stop1normalblue32
        Me.BtnStopSending.Location = New System.Drawing.Point(390, 33)
        Me.BtnStopSending.Name = "BtnStopSending"
        Me.BtnStopSending.Size = New System.Drawing.Size(93, 52)
        Me.BtnStopSending.TabIndex = 13
        Me.BtnStopSending.Text = "إيقاف الإرسال"
        Me.BtnStopSending.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnStopSending.UseVisualStyleBackColor = True
        Me.BtnStopSending.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.BarGoogle
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(421, 24)
        Me.Panel3.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Cornsilk
        Me.Label10.Location = New System.Drawing.Point(262, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 22)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "تقرير الإرسال"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.close_vista
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox3.Location = New System.Drawing.Point(393, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(28, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SubGroupName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "م"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ContactName"
        Me.DataGridViewTextBoxColumn2.FillWeight = 6.578949!
        Me.DataGridViewTextBoxColumn2.HeaderText = "الاسم"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "GroupName"
        Me.DataGridViewTextBoxColumn3.FillWeight = 193.4211!
        Me.DataGridViewTextBoxColumn3.HeaderText = "الرقم"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'NumericColumn1
        '
        Me.NumericColumn1.DataPropertyName = "ContactMobile"
        Me.NumericColumn1.FillWeight = 193.4211!
        Me.NumericColumn1.HeaderText = "الرقم"
        Me.NumericColumn1.Name = "NumericColumn1"
        Me.NumericColumn1.ReadOnly = True
        Me.NumericColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NumericColumn2
        '
        Me.NumericColumn2.DataPropertyName = "ContactMobile"
        Me.NumericColumn2.FillWeight = 193.4211!
        Me.NumericColumn2.HeaderText = "الرقم"
        Me.NumericColumn2.Name = "NumericColumn2"
        Me.NumericColumn2.ReadOnly = True
        Me.NumericColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NumericColumn3
        '
        Me.NumericColumn3.DataPropertyName = "ContactMobile"
        Me.NumericColumn3.FillWeight = 193.4211!
        Me.NumericColumn3.HeaderText = "الرقم"
        Me.NumericColumn3.Name = "NumericColumn3"
        Me.NumericColumn3.ReadOnly = True
        Me.NumericColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NumericColumn4
        '
        Me.NumericColumn4.DataPropertyName = "ContactMobile"
        Me.NumericColumn4.FillWeight = 193.4211!
        Me.NumericColumn4.HeaderText = "الرقم"
        Me.NumericColumn4.Name = "NumericColumn4"
        Me.NumericColumn4.ReadOnly = True
        Me.NumericColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn6.HeaderText = "الحالة"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 130
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DateTime"
        Me.DataGridViewTextBoxColumn7.HeaderText = "التاريخ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 130
        '
        'NumericColumn5
        '
        Me.NumericColumn5.DataPropertyName = "ContactMobile"
        Me.NumericColumn5.FillWeight = 193.4211!
        Me.NumericColumn5.HeaderText = "الرقم"
        Me.NumericColumn5.Name = "NumericColumn5"
        Me.NumericColumn5.ReadOnly = True
        Me.NumericColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NumericColumn6
        '
        Me.NumericColumn6.DataPropertyName = "ContactMobile"
        Me.NumericColumn6.FillWeight = 193.4211!
        Me.NumericColumn6.HeaderText = "الرقم"
        Me.NumericColumn6.Name = "NumericColumn6"
        Me.NumericColumn6.ReadOnly = True
        Me.NumericColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NumericColumn7
        '
        Me.NumericColumn7.DataPropertyName = "ContactMobile"
        Me.NumericColumn7.FillWeight = 193.4211!
        Me.NumericColumn7.HeaderText = "الرقم"
        Me.NumericColumn7.Name = "NumericColumn7"
        Me.NumericColumn7.ReadOnly = True
        Me.NumericColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'NumericColumn8
        '
        Me.NumericColumn8.DataPropertyName = "ContactMobile"
        Me.NumericColumn8.FillWeight = 193.4211!
        Me.NumericColumn8.HeaderText = "الرقم"
        Me.NumericColumn8.Name = "NumericColumn8"
        Me.NumericColumn8.ReadOnly = True
        Me.NumericColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'FrmSendPrivateSMSe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(428, 375)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chkRemoveRepeated)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox4)
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmSendPrivateSMSe"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إرسال رسالة خاصة"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgvReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TsCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MsgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioEnd As System.Windows.Forms.RadioButton
    Friend WithEvents Radioarabic As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbSender As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAddSender As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RdSendLater As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents DtTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents RdSendNow As System.Windows.Forms.RadioButton
    Friend WithEvents chkRemoveRepeated As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTotNum As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblmsgNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCharacter As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MnuSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BtnStopSending As System.Windows.Forms.Button
    Friend WithEvents dgvReport As System.Windows.Forms.DataGridView
    Friend WithEvents NumericColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BtnInsert As System.Windows.Forms.Button
    Friend WithEvents cmbColumns As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbNumbers As System.Windows.Forms.ComboBox
    Friend WithEvents lstletters As System.Windows.Forms.ListBox
    Friend WithEvents ColNumbersCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColeDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColViewNumbers As System.Windows.Forms.DataGridViewButtonColumn

End Class
