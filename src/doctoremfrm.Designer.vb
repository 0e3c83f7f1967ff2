<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class doctoremfrm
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtEmHealthno = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btndvsearch = New System.Windows.Forms.Button()
        Me.gpxInformation = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtfamily = New System.Windows.Forms.TextBox()
        Me.txtphone = New System.Windows.Forms.TextBox()
        Me.txtalleg = New System.Windows.Forms.TextBox()
        Me.txtblood = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEmno = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgvEmvisate = New System.Windows.Forms.DataGridView()
        Me.gpxvisate = New System.Windows.Forms.GroupBox()
        Me.vistetreat = New System.Windows.Forms.TextBox()
        Me.vistedig = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.vistetime = New System.Windows.Forms.TextBox()
        Me.vistedate = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.regviste = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.dgvEmVac = New System.Windows.Forms.DataGridView()
        Me.gpxvaction = New System.Windows.Forms.GroupBox()
        Me.txtVacdate = New System.Windows.Forms.DateTimePicker()
        Me.txtVacdays = New System.Windows.Forms.TextBox()
        Me.txtVacdoctot = New System.Windows.Forms.TextBox()
        Me.txtVactreat = New System.Windows.Forms.TextBox()
        Me.txtVacdig = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.تاريخالانتهاءDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.الوحدةDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.اسمالدواءDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.الكميةDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.الرقمالتسلسليDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTable2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New clinic_system.DataSet2()
        Me.CollegE_EMP_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.COLLEGE_EMP_TABLETableAdapter()
        Me.CliniC_EMP_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter()
        Me.ViC_EMP_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.VIC_EMP_TABLETableAdapter()
        Me.DataTable2TableAdapter = New clinic_system.DataSet2TableAdapters.DataTable2TableAdapter()
        Me.HealtH_EM_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.HEALTH_EM_TABLETableAdapter()
        Me.VIC_EMP_TABLE1TableAdapter = New clinic_system.DataSet2TableAdapters.VIC_EMP_TABLE1TableAdapter()
        Me.DataTable3TableAdapter = New clinic_system.DataSet2TableAdapters.DataTable3TableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gpxInformation.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvEmvisate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpxvisate.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dgvEmVac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpxvaction.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(405, 454)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtEmHealthno)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.btndvsearch)
        Me.TabPage1.Controls.Add(Me.gpxInformation)
        Me.TabPage1.Controls.Add(Me.txtEmno)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(397, 428)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "عرض"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtEmHealthno
        '
        Me.txtEmHealthno.Location = New System.Drawing.Point(10, 39)
        Me.txtEmHealthno.MaxLength = 8
        Me.txtEmHealthno.Name = "txtEmHealthno"
        Me.txtEmHealthno.Size = New System.Drawing.Size(78, 20)
        Me.txtEmHealthno.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(94, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "الرقم الطبي"
        '
        'btndvsearch
        '
        Me.btndvsearch.Location = New System.Drawing.Point(185, 38)
        Me.btndvsearch.Name = "btndvsearch"
        Me.btndvsearch.Size = New System.Drawing.Size(27, 20)
        Me.btndvsearch.TabIndex = 3
        Me.btndvsearch.Text = "..."
        Me.btndvsearch.UseVisualStyleBackColor = True
        '
        'gpxInformation
        '
        Me.gpxInformation.Controls.Add(Me.Label7)
        Me.gpxInformation.Controls.Add(Me.Label6)
        Me.gpxInformation.Controls.Add(Me.Label14)
        Me.gpxInformation.Controls.Add(Me.Label5)
        Me.gpxInformation.Controls.Add(Me.txtfamily)
        Me.gpxInformation.Controls.Add(Me.txtphone)
        Me.gpxInformation.Controls.Add(Me.txtalleg)
        Me.gpxInformation.Controls.Add(Me.txtblood)
        Me.gpxInformation.Controls.Add(Me.txtname)
        Me.gpxInformation.Controls.Add(Me.Label2)
        Me.gpxInformation.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gpxInformation.Location = New System.Drawing.Point(3, 155)
        Me.gpxInformation.Name = "gpxInformation"
        Me.gpxInformation.Size = New System.Drawing.Size(391, 270)
        Me.gpxInformation.TabIndex = 2
        Me.gpxInformation.TabStop = False
        Me.gpxInformation.Text = "معلومات المريض"
        Me.gpxInformation.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(330, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "التحسس"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(302, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "الامراض الوراثية"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(312, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "رقم الهاتف"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(312, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "زمرة الدم"
        '
        'txtfamily
        '
        Me.txtfamily.Location = New System.Drawing.Point(37, 124)
        Me.txtfamily.Multiline = True
        Me.txtfamily.Name = "txtfamily"
        Me.txtfamily.ReadOnly = True
        Me.txtfamily.Size = New System.Drawing.Size(259, 37)
        Me.txtfamily.TabIndex = 1
        '
        'txtphone
        '
        Me.txtphone.Location = New System.Drawing.Point(194, 63)
        Me.txtphone.Name = "txtphone"
        Me.txtphone.ReadOnly = True
        Me.txtphone.Size = New System.Drawing.Size(100, 20)
        Me.txtphone.TabIndex = 1
        '
        'txtalleg
        '
        Me.txtalleg.Location = New System.Drawing.Point(37, 171)
        Me.txtalleg.Multiline = True
        Me.txtalleg.Name = "txtalleg"
        Me.txtalleg.ReadOnly = True
        Me.txtalleg.Size = New System.Drawing.Size(259, 30)
        Me.txtalleg.TabIndex = 1
        '
        'txtblood
        '
        Me.txtblood.Location = New System.Drawing.Point(237, 93)
        Me.txtblood.Name = "txtblood"
        Me.txtblood.ReadOnly = True
        Me.txtblood.Size = New System.Drawing.Size(57, 20)
        Me.txtblood.TabIndex = 1
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(77, 35)
        Me.txtname.Name = "txtname"
        Me.txtname.ReadOnly = True
        Me.txtname.Size = New System.Drawing.Size(215, 20)
        Me.txtname.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(302, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "الاسم الرباعي"
        '
        'txtEmno
        '
        Me.txtEmno.Location = New System.Drawing.Point(218, 38)
        Me.txtEmno.MaxLength = 11
        Me.txtEmno.Name = "txtEmno"
        Me.txtEmno.Size = New System.Drawing.Size(105, 20)
        Me.txtEmno.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(329, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "رقم الموظف"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.gpxvisate)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(397, 428)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "الزيارات"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dgvEmvisate)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(3, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(391, 295)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "سجل الزيارات "
        '
        'dgvEmvisate
        '
        Me.dgvEmvisate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEmvisate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvEmvisate.Location = New System.Drawing.Point(3, 16)
        Me.dgvEmvisate.Name = "dgvEmvisate"
        Me.dgvEmvisate.Size = New System.Drawing.Size(385, 276)
        Me.dgvEmvisate.TabIndex = 1
        '
        'gpxvisate
        '
        Me.gpxvisate.Controls.Add(Me.vistetreat)
        Me.gpxvisate.Controls.Add(Me.vistedig)
        Me.gpxvisate.Controls.Add(Me.Button5)
        Me.gpxvisate.Controls.Add(Me.Button4)
        Me.gpxvisate.Controls.Add(Me.vistetime)
        Me.gpxvisate.Controls.Add(Me.vistedate)
        Me.gpxvisate.Controls.Add(Me.Label11)
        Me.gpxvisate.Controls.Add(Me.Label10)
        Me.gpxvisate.Controls.Add(Me.Label9)
        Me.gpxvisate.Controls.Add(Me.Label4)
        Me.gpxvisate.Controls.Add(Me.regviste)
        Me.gpxvisate.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpxvisate.Enabled = False
        Me.gpxvisate.Location = New System.Drawing.Point(3, 3)
        Me.gpxvisate.Name = "gpxvisate"
        Me.gpxvisate.Size = New System.Drawing.Size(391, 127)
        Me.gpxvisate.TabIndex = 2
        Me.gpxvisate.TabStop = False
        Me.gpxvisate.Text = "الزيارة الحالية"
        '
        'vistetreat
        '
        Me.vistetreat.Location = New System.Drawing.Point(82, 73)
        Me.vistetreat.Name = "vistetreat"
        Me.vistetreat.ReadOnly = True
        Me.vistetreat.Size = New System.Drawing.Size(219, 20)
        Me.vistetreat.TabIndex = 6
        '
        'vistedig
        '
        Me.vistedig.Location = New System.Drawing.Point(82, 41)
        Me.vistedig.Name = "vistedig"
        Me.vistedig.ReadOnly = True
        Me.vistedig.Size = New System.Drawing.Size(219, 20)
        Me.vistedig.TabIndex = 4
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(42, 74)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 18)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(42, 43)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 18)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'vistetime
        '
        Me.vistetime.Location = New System.Drawing.Point(82, 15)
        Me.vistetime.Name = "vistetime"
        Me.vistetime.ReadOnly = True
        Me.vistetime.Size = New System.Drawing.Size(61, 20)
        Me.vistetime.TabIndex = 3
        '
        'vistedate
        '
        Me.vistedate.Location = New System.Drawing.Point(211, 15)
        Me.vistedate.Name = "vistedate"
        Me.vistedate.ReadOnly = True
        Me.vistedate.Size = New System.Drawing.Size(90, 20)
        Me.vistedate.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(333, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "العلاج"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(314, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "التشخيص"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(149, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "وقت الزيارة"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(310, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "تاريخ الزيارة"
        '
        'regviste
        '
        Me.regviste.Location = New System.Drawing.Point(6, 98)
        Me.regviste.Name = "regviste"
        Me.regviste.Size = New System.Drawing.Size(86, 23)
        Me.regviste.TabIndex = 8
        Me.regviste.Text = "تسجيل الزيارة"
        Me.regviste.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.gpxvaction)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(397, 428)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "الاجازات"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.dgvEmVac)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Location = New System.Drawing.Point(0, 156)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(397, 272)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "اجازات الطالب"
        '
        'dgvEmVac
        '
        Me.dgvEmVac.AllowUserToAddRows = False
        Me.dgvEmVac.AllowUserToDeleteRows = False
        Me.dgvEmVac.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEmVac.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvEmVac.Location = New System.Drawing.Point(3, 16)
        Me.dgvEmVac.Name = "dgvEmVac"
        Me.dgvEmVac.ReadOnly = True
        Me.dgvEmVac.Size = New System.Drawing.Size(391, 253)
        Me.dgvEmVac.TabIndex = 1
        '
        'gpxvaction
        '
        Me.gpxvaction.Controls.Add(Me.txtVacdate)
        Me.gpxvaction.Controls.Add(Me.txtVacdays)
        Me.gpxvaction.Controls.Add(Me.txtVacdoctot)
        Me.gpxvaction.Controls.Add(Me.txtVactreat)
        Me.gpxvaction.Controls.Add(Me.txtVacdig)
        Me.gpxvaction.Controls.Add(Me.Label20)
        Me.gpxvaction.Controls.Add(Me.Label19)
        Me.gpxvaction.Controls.Add(Me.Label18)
        Me.gpxvaction.Controls.Add(Me.Label12)
        Me.gpxvaction.Controls.Add(Me.Label17)
        Me.gpxvaction.Controls.Add(Me.Button2)
        Me.gpxvaction.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpxvaction.Enabled = False
        Me.gpxvaction.Location = New System.Drawing.Point(0, 0)
        Me.gpxvaction.Name = "gpxvaction"
        Me.gpxvaction.Size = New System.Drawing.Size(397, 156)
        Me.gpxvaction.TabIndex = 1
        Me.gpxvaction.TabStop = False
        Me.gpxvaction.Text = "اجازة جديدة"
        '
        'txtVacdate
        '
        Me.txtVacdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtVacdate.Location = New System.Drawing.Point(177, 49)
        Me.txtVacdate.Name = "txtVacdate"
        Me.txtVacdate.Size = New System.Drawing.Size(128, 20)
        Me.txtVacdate.TabIndex = 3
        '
        'txtVacdays
        '
        Me.txtVacdays.Location = New System.Drawing.Point(253, 124)
        Me.txtVacdays.MaxLength = 3
        Me.txtVacdays.Name = "txtVacdays"
        Me.txtVacdays.Size = New System.Drawing.Size(52, 20)
        Me.txtVacdays.TabIndex = 6
        '
        'txtVacdoctot
        '
        Me.txtVacdoctot.Location = New System.Drawing.Point(60, 99)
        Me.txtVacdoctot.MaxLength = 60
        Me.txtVacdoctot.Name = "txtVacdoctot"
        Me.txtVacdoctot.Size = New System.Drawing.Size(245, 20)
        Me.txtVacdoctot.TabIndex = 5
        '
        'txtVactreat
        '
        Me.txtVactreat.Location = New System.Drawing.Point(60, 73)
        Me.txtVactreat.MaxLength = 100
        Me.txtVactreat.Name = "txtVactreat"
        Me.txtVactreat.Size = New System.Drawing.Size(245, 20)
        Me.txtVactreat.TabIndex = 4
        '
        'txtVacdig
        '
        Me.txtVacdig.Location = New System.Drawing.Point(60, 25)
        Me.txtVacdig.MaxLength = 300
        Me.txtVacdig.Name = "txtVacdig"
        Me.txtVacdig.Size = New System.Drawing.Size(245, 20)
        Me.txtVacdig.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(308, 101)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "الطبيب المعتمد"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(313, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "الجهة المعالجة"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(331, 131)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(51, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "عدد الايام"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(335, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "التاريخ"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(331, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "التشخيص"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 125)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 25)
        Me.Button2.TabIndex = 7
        Me.Button2.TabStop = False
        Me.Button2.Text = "تسجيل اجازة "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(397, 428)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "الادوية الموجودة"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.تاريخالانتهاءDataGridViewTextBoxColumn, Me.الوحدةDataGridViewTextBoxColumn, Me.اسمالدواءDataGridViewTextBoxColumn, Me.الكميةDataGridViewTextBoxColumn, Me.الرقمالتسلسليDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.DataTable2BindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Size = New System.Drawing.Size(397, 428)
        Me.DataGridView3.TabIndex = 0
        '
        'تاريخالانتهاءDataGridViewTextBoxColumn
        '
        Me.تاريخالانتهاءDataGridViewTextBoxColumn.DataPropertyName = "تاريخ الانتهاء"
        Me.تاريخالانتهاءDataGridViewTextBoxColumn.HeaderText = "تاريخ الانتهاء"
        Me.تاريخالانتهاءDataGridViewTextBoxColumn.Name = "تاريخالانتهاءDataGridViewTextBoxColumn"
        Me.تاريخالانتهاءDataGridViewTextBoxColumn.ReadOnly = True
        '
        'الوحدةDataGridViewTextBoxColumn
        '
        Me.الوحدةDataGridViewTextBoxColumn.DataPropertyName = "الوحدة"
        Me.الوحدةDataGridViewTextBoxColumn.HeaderText = "الوحدة"
        Me.الوحدةDataGridViewTextBoxColumn.Name = "الوحدةDataGridViewTextBoxColumn"
        Me.الوحدةDataGridViewTextBoxColumn.ReadOnly = True
        '
        'اسمالدواءDataGridViewTextBoxColumn
        '
        Me.اسمالدواءDataGridViewTextBoxColumn.DataPropertyName = "اسم الدواء"
        Me.اسمالدواءDataGridViewTextBoxColumn.HeaderText = "اسم الدواء"
        Me.اسمالدواءDataGridViewTextBoxColumn.Name = "اسمالدواءDataGridViewTextBoxColumn"
        Me.اسمالدواءDataGridViewTextBoxColumn.ReadOnly = True
        '
        'الكميةDataGridViewTextBoxColumn
        '
        Me.الكميةDataGridViewTextBoxColumn.DataPropertyName = "الكمية"
        Me.الكميةDataGridViewTextBoxColumn.HeaderText = "الكمية"
        Me.الكميةDataGridViewTextBoxColumn.Name = "الكميةDataGridViewTextBoxColumn"
        Me.الكميةDataGridViewTextBoxColumn.ReadOnly = True
        '
        'الرقمالتسلسليDataGridViewTextBoxColumn
        '
        Me.الرقمالتسلسليDataGridViewTextBoxColumn.DataPropertyName = "الرقم التسلسلي"
        Me.الرقمالتسلسليDataGridViewTextBoxColumn.HeaderText = "الرقم التسلسلي"
        Me.الرقمالتسلسليDataGridViewTextBoxColumn.Name = "الرقمالتسلسليDataGridViewTextBoxColumn"
        Me.الرقمالتسلسليDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataTable2BindingSource
        '
        Me.DataTable2BindingSource.DataMember = "DataTable2"
        Me.DataTable2BindingSource.DataSource = Me.DataSet2
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CollegE_EMP_TABLETableAdapter1
        '
        Me.CollegE_EMP_TABLETableAdapter1.ClearBeforeFill = True
        '
        'CliniC_EMP_TABLETableAdapter1
        '
        Me.CliniC_EMP_TABLETableAdapter1.ClearBeforeFill = True
        '
        'ViC_EMP_TABLETableAdapter1
        '
        Me.ViC_EMP_TABLETableAdapter1.ClearBeforeFill = True
        '
        'DataTable2TableAdapter
        '
        Me.DataTable2TableAdapter.ClearBeforeFill = True
        '
        'HealtH_EM_TABLETableAdapter1
        '
        Me.HealtH_EM_TABLETableAdapter1.ClearBeforeFill = True
        '
        'VIC_EMP_TABLE1TableAdapter
        '
        Me.VIC_EMP_TABLE1TableAdapter.ClearBeforeFill = True
        '
        'DataTable3TableAdapter
        '
        Me.DataTable3TableAdapter.ClearBeforeFill = True
        '
        'doctoremfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 454)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "doctoremfrm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "علاج الموظفين"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.gpxInformation.ResumeLayout(False)
        Me.gpxInformation.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvEmvisate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpxvisate.ResumeLayout(False)
        Me.gpxvisate.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.dgvEmVac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpxvaction.ResumeLayout(False)
        Me.gpxvaction.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtEmHealthno As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btndvsearch As System.Windows.Forms.Button
    Friend WithEvents gpxInformation As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtfamily As System.Windows.Forms.TextBox
    Friend WithEvents txtphone As System.Windows.Forms.TextBox
    Friend WithEvents txtalleg As System.Windows.Forms.TextBox
    Friend WithEvents txtblood As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmno As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvEmvisate As System.Windows.Forms.DataGridView
    Friend WithEvents gpxvisate As System.Windows.Forms.GroupBox
    Friend WithEvents vistetreat As System.Windows.Forms.TextBox
    Friend WithEvents vistedig As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents vistetime As System.Windows.Forms.TextBox
    Friend WithEvents vistedate As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents regviste As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvEmVac As System.Windows.Forms.DataGridView
    Friend WithEvents gpxvaction As System.Windows.Forms.GroupBox
    Friend WithEvents txtVacdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtVacdays As System.Windows.Forms.TextBox
    Friend WithEvents txtVacdoctot As System.Windows.Forms.TextBox
    Friend WithEvents txtVactreat As System.Windows.Forms.TextBox
    Friend WithEvents txtVacdig As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents CollegE_EMP_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.COLLEGE_EMP_TABLETableAdapter
    Friend WithEvents CliniC_EMP_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter
    Friend WithEvents ViC_EMP_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.VIC_EMP_TABLETableAdapter
    Friend WithEvents DataSet2 As clinic_system.DataSet2
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2TableAdapter As clinic_system.DataSet2TableAdapters.DataTable2TableAdapter
    Friend WithEvents تاريخالانتهاءDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents الوحدةDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents اسمالدواءDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents الكميةDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents الرقمالتسلسليDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HealtH_EM_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.HEALTH_EM_TABLETableAdapter
    Friend WithEvents VIC_EMP_TABLE1TableAdapter As clinic_system.DataSet2TableAdapters.VIC_EMP_TABLE1TableAdapter
    Friend WithEvents DataTable3TableAdapter As clinic_system.DataSet2TableAdapters.DataTable3TableAdapter
End Class
