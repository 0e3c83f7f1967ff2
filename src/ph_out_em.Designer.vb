<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ph_out_em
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
        Me.components = New System.ComponentModel.Container
        Me.UNIT_TABLETableAdapter = New clinic_system.DataSet2TableAdapters.UNIT_TABLETableAdapter
        Me.ITEM_TABLETableAdapter = New clinic_system.DataSet2TableAdapters.ITEM_TABLETableAdapter
        Me.DataTable4TableAdapter1 = New clinic_system.DataSet2TableAdapters.DataTable4TableAdapter
        Me.AvailablE_DRUGSTableAdapter1 = New clinic_system.DataSet2TableAdapters.AVAILABLE_DRUGSTableAdapter
        Me.ITEMTABLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New clinic_system.DataSet2
        Me.UNITTABLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.listgrd = New System.Windows.Forms.DataGridView
        Me.avalGBX = New System.Windows.Forms.GroupBox
        Me.disGBx = New System.Windows.Forms.GroupBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lstunit = New System.Windows.Forms.ListBox
        Me.lstitem = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnclose = New System.Windows.Forms.Button
        Me.btnout = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.quntxt = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtOutdate = New System.Windows.Forms.TextBox
        Me.OutgoinG_EMP_PH_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.OUTGOING_EMP_PH_TABLETableAdapter
        CType(Me.ITEMTABLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UNITTABLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.listgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.avalGBX.SuspendLayout()
        Me.disGBx.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UNIT_TABLETableAdapter
        '
        Me.UNIT_TABLETableAdapter.ClearBeforeFill = True
        '
        'ITEM_TABLETableAdapter
        '
        Me.ITEM_TABLETableAdapter.ClearBeforeFill = True
        '
        'DataTable4TableAdapter1
        '
        Me.DataTable4TableAdapter1.ClearBeforeFill = True
        '
        'AvailablE_DRUGSTableAdapter1
        '
        Me.AvailablE_DRUGSTableAdapter1.ClearBeforeFill = True
        '
        'ITEMTABLEBindingSource
        '
        Me.ITEMTABLEBindingSource.DataMember = "ITEM_TABLE"
        Me.ITEMTABLEBindingSource.DataSource = Me.DataSet2
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UNITTABLEBindingSource
        '
        Me.UNITTABLEBindingSource.DataMember = "UNIT_TABLE"
        Me.UNITTABLEBindingSource.DataSource = Me.DataSet2
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "الكمية التي تريد اتلافها"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 16)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.disGBx)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.listgrd)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Size = New System.Drawing.Size(567, 550)
        Me.SplitContainer1.SplitterDistance = 237
        Me.SplitContainer1.TabIndex = 0
        '
        'listgrd
        '
        Me.listgrd.AllowUserToAddRows = False
        Me.listgrd.AllowUserToDeleteRows = False
        Me.listgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.listgrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listgrd.Location = New System.Drawing.Point(0, 0)
        Me.listgrd.Name = "listgrd"
        Me.listgrd.ReadOnly = True
        Me.listgrd.Size = New System.Drawing.Size(567, 309)
        Me.listgrd.TabIndex = 0
        '
        'avalGBX
        '
        Me.avalGBX.Controls.Add(Me.SplitContainer1)
        Me.avalGBX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.avalGBX.Location = New System.Drawing.Point(0, 0)
        Me.avalGBX.Name = "avalGBX"
        Me.avalGBX.Size = New System.Drawing.Size(573, 569)
        Me.avalGBX.TabIndex = 4
        Me.avalGBX.TabStop = False
        Me.avalGBX.Text = "قائمة الادوية و المواد المتوفرة"
        '
        'disGBx
        '
        Me.disGBx.Controls.Add(Me.SplitContainer2)
        Me.disGBx.Dock = System.Windows.Forms.DockStyle.Top
        Me.disGBx.Location = New System.Drawing.Point(0, 0)
        Me.disGBx.Name = "disGBx"
        Me.disGBx.Size = New System.Drawing.Size(567, 239)
        Me.disGBx.TabIndex = 4
        Me.disGBx.TabStop = False
        Me.disGBx.Text = """""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""بحث و اخراج(طالب) "
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 16)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer2.Size = New System.Drawing.Size(561, 220)
        Me.SplitContainer2.SplitterDistance = 94
        Me.SplitContainer2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lstunit)
        Me.GroupBox1.Controls.Add(Me.lstitem)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(561, 94)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "بحث متقدم"
        '
        'lstunit
        '
        Me.lstunit.DataSource = Me.UNITTABLEBindingSource
        Me.lstunit.DisplayMember = "UNIT_NAME"
        Me.lstunit.FormattingEnabled = True
        Me.lstunit.Location = New System.Drawing.Point(200, 16)
        Me.lstunit.Name = "lstunit"
        Me.lstunit.Size = New System.Drawing.Size(120, 69)
        Me.lstunit.TabIndex = 11
        Me.lstunit.ValueMember = "UNIT_NAME"
        '
        'lstitem
        '
        Me.lstitem.DataSource = Me.ITEMTABLEBindingSource
        Me.lstitem.DisplayMember = "ITEM_NAME"
        Me.lstitem.FormattingEnabled = True
        Me.lstitem.Location = New System.Drawing.Point(377, 16)
        Me.lstitem.Name = "lstitem"
        Me.lstitem.Size = New System.Drawing.Size(120, 69)
        Me.lstitem.TabIndex = 10
        Me.lstitem.ValueMember = "ITEM_NAME"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(57, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "ابحث"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(335, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "الوحدة"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(503, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "اسم الدواء"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.btnclose)
        Me.GroupBox2.Controls.Add(Me.btnout)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.quntxt)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtOutdate)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(561, 122)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "بيانات الطالب"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(181, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(178, 19)
        Me.TextBox3.MaxLength = 8
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(107, 20)
        Me.TextBox3.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(364, 19)
        Me.TextBox1.MaxLength = 11
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(107, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(343, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "اسم الموظف"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(291, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "الرقم الصحي"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(473, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "رقم الموظف الجامعي"
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(5, 82)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 23)
        Me.btnclose.TabIndex = 7
        Me.btnclose.Text = "اغلاق"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'btnout
        '
        Me.btnout.Location = New System.Drawing.Point(86, 82)
        Me.btnout.Name = "btnout"
        Me.btnout.Size = New System.Drawing.Size(75, 23)
        Me.btnout.TabIndex = 5
        Me.btnout.Text = "اخراج"
        Me.btnout.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(529, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "الكمية"
        '
        'quntxt
        '
        Me.quntxt.Location = New System.Drawing.Point(416, 51)
        Me.quntxt.Name = "quntxt"
        Me.quntxt.Size = New System.Drawing.Size(81, 20)
        Me.quntxt.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(503, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "تاريخ الاتلاف"
        '
        'txtOutdate
        '
        Me.txtOutdate.Enabled = False
        Me.txtOutdate.Location = New System.Drawing.Point(416, 84)
        Me.txtOutdate.Name = "txtOutdate"
        Me.txtOutdate.Size = New System.Drawing.Size(81, 20)
        Me.txtOutdate.TabIndex = 0
        '
        'OutgoinG_EMP_PH_TABLETableAdapter1
        '
        Me.OutgoinG_EMP_PH_TABLETableAdapter1.ClearBeforeFill = True
        '
        'ph_out_em
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(573, 569)
        Me.Controls.Add(Me.avalGBX)
        Me.Name = "ph_out_em"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "صرف للموظف"
        CType(Me.ITEMTABLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UNITTABLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.listgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.avalGBX.ResumeLayout(False)
        Me.disGBx.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UNIT_TABLETableAdapter As clinic_system.DataSet2TableAdapters.UNIT_TABLETableAdapter
    Friend WithEvents ITEM_TABLETableAdapter As clinic_system.DataSet2TableAdapters.ITEM_TABLETableAdapter
    Friend WithEvents DataTable4TableAdapter1 As clinic_system.DataSet2TableAdapters.DataTable4TableAdapter
    Friend WithEvents AvailablE_DRUGSTableAdapter1 As clinic_system.DataSet2TableAdapters.AVAILABLE_DRUGSTableAdapter
    Friend WithEvents ITEMTABLEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2 As clinic_system.DataSet2
    Friend WithEvents UNITTABLEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents listgrd As System.Windows.Forms.DataGridView
    Friend WithEvents avalGBX As System.Windows.Forms.GroupBox
    Friend WithEvents disGBx As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lstunit As System.Windows.Forms.ListBox
    Friend WithEvents lstitem As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnout As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents quntxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOutdate As System.Windows.Forms.TextBox
    Friend WithEvents OutgoinG_EMP_PH_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.OUTGOING_EMP_PH_TABLETableAdapter
End Class
