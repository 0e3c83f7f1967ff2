<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ph_out_dist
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
        Me.avalGBX = New System.Windows.Forms.GroupBox()
        Me.listgrd = New System.Windows.Forms.DataGridView()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lstunit = New System.Windows.Forms.ListBox()
        Me.UNITTABLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New clinic_system.DataSet2()
        Me.lstitem = New System.Windows.Forms.ListBox()
        Me.ITEMTABLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.distbtn = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RESONTXT = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.quntxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.distdate = New System.Windows.Forms.TextBox()
        Me.disGBx = New System.Windows.Forms.GroupBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DistrucT_PH_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.DISTRUCT_PH_TABLETableAdapter()
        Me.ITEM_TABLETableAdapter = New clinic_system.DataSet2TableAdapters.ITEM_TABLETableAdapter()
        Me.UNIT_TABLETableAdapter = New clinic_system.DataSet2TableAdapters.UNIT_TABLETableAdapter()
        Me.DataTable4TableAdapter = New clinic_system.DataSet2TableAdapters.DataTable4TableAdapter()
        Me.AvailablE_DRUGSTableAdapter1 = New clinic_system.DataSet2TableAdapters.AVAILABLE_DRUGSTableAdapter()
        Me.avalGBX.SuspendLayout()
        CType(Me.listgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UNITTABLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEMTABLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.disGBx.SuspendLayout()
        Me.SuspendLayout()
        '
        'avalGBX
        '
        Me.avalGBX.Controls.Add(Me.listgrd)
        Me.avalGBX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.avalGBX.Location = New System.Drawing.Point(0, 196)
        Me.avalGBX.Name = "avalGBX"
        Me.avalGBX.Size = New System.Drawing.Size(635, 257)
        Me.avalGBX.TabIndex = 1
        Me.avalGBX.TabStop = False
        Me.avalGBX.Text = "قائمة الادوية و المواد المتوفرة"
        '
        'listgrd
        '
        Me.listgrd.AllowUserToAddRows = False
        Me.listgrd.AllowUserToDeleteRows = False
        Me.listgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.listgrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listgrd.Location = New System.Drawing.Point(3, 16)
        Me.listgrd.Name = "listgrd"
        Me.listgrd.ReadOnly = True
        Me.listgrd.Size = New System.Drawing.Size(629, 238)
        Me.listgrd.TabIndex = 0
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Size = New System.Drawing.Size(629, 177)
        Me.SplitContainer1.SplitterDistance = 100
        Me.SplitContainer1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lstunit)
        Me.GroupBox1.Controls.Add(Me.lstitem)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(629, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "بحث متقدم"
        '
        'lstunit
        '
        Me.lstunit.DataSource = Me.UNITTABLEBindingSource
        Me.lstunit.DisplayMember = "UNIT_NAME"
        Me.lstunit.FormattingEnabled = True
        Me.lstunit.Location = New System.Drawing.Point(240, 19)
        Me.lstunit.Name = "lstunit"
        Me.lstunit.Size = New System.Drawing.Size(120, 69)
        Me.lstunit.TabIndex = 6
        '
        'UNITTABLEBindingSource
        '
        Me.UNITTABLEBindingSource.DataMember = "UNIT_TABLE"
        Me.UNITTABLEBindingSource.DataSource = Me.DataSet2
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lstitem
        '
        Me.lstitem.DataSource = Me.ITEMTABLEBindingSource
        Me.lstitem.DisplayMember = "ITEM_NAME"
        Me.lstitem.FormattingEnabled = True
        Me.lstitem.Location = New System.Drawing.Point(419, 19)
        Me.lstitem.Name = "lstitem"
        Me.lstitem.Size = New System.Drawing.Size(120, 69)
        Me.lstitem.TabIndex = 5
        '
        'ITEMTABLEBindingSource
        '
        Me.ITEMTABLEBindingSource.DataMember = "ITEM_TABLE"
        Me.ITEMTABLEBindingSource.DataSource = Me.DataSet2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(99, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "ابحث"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(377, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "الوحدة"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(545, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "اسم الدواء"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.closebtn)
        Me.GroupBox2.Controls.Add(Me.distbtn)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.RESONTXT)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.quntxt)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.distdate)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(629, 73)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "خصائص الاتلاف"
        '
        'closebtn
        '
        Me.closebtn.Location = New System.Drawing.Point(18, 44)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(75, 23)
        Me.closebtn.TabIndex = 1
        Me.closebtn.Text = "اغلاق"
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'distbtn
        '
        Me.distbtn.Location = New System.Drawing.Point(99, 44)
        Me.distbtn.Name = "distbtn"
        Me.distbtn.Size = New System.Drawing.Size(75, 23)
        Me.distbtn.TabIndex = 1
        Me.distbtn.Text = "اتلاف"
        Me.distbtn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(377, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "السبب"
        '
        'RESONTXT
        '
        Me.RESONTXT.Location = New System.Drawing.Point(180, 13)
        Me.RESONTXT.Multiline = True
        Me.RESONTXT.Name = "RESONTXT"
        Me.RESONTXT.Size = New System.Drawing.Size(191, 54)
        Me.RESONTXT.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(516, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "الكمية"
        '
        'quntxt
        '
        Me.quntxt.Location = New System.Drawing.Point(429, 13)
        Me.quntxt.Name = "quntxt"
        Me.quntxt.Size = New System.Drawing.Size(81, 20)
        Me.quntxt.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(516, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "تاريخ الاتلاف"
        '
        'distdate
        '
        Me.distdate.Enabled = False
        Me.distdate.Location = New System.Drawing.Point(429, 46)
        Me.distdate.Name = "distdate"
        Me.distdate.Size = New System.Drawing.Size(81, 20)
        Me.distdate.TabIndex = 0
        '
        'disGBx
        '
        Me.disGBx.Controls.Add(Me.SplitContainer1)
        Me.disGBx.Dock = System.Windows.Forms.DockStyle.Top
        Me.disGBx.Location = New System.Drawing.Point(0, 0)
        Me.disGBx.Name = "disGBx"
        Me.disGBx.Size = New System.Drawing.Size(635, 196)
        Me.disGBx.TabIndex = 0
        Me.disGBx.TabStop = False
        Me.disGBx.Text = New String(""""c, 41) & " بحث و اتلاف"
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "الكمية التي تريد اتلافها"
        '
        'DistrucT_PH_TABLETableAdapter1
        '
        Me.DistrucT_PH_TABLETableAdapter1.ClearBeforeFill = True
        '
        'ITEM_TABLETableAdapter
        '
        Me.ITEM_TABLETableAdapter.ClearBeforeFill = True
        '
        'UNIT_TABLETableAdapter
        '
        Me.UNIT_TABLETableAdapter.ClearBeforeFill = True
        '
        'DataTable4TableAdapter
        '
        Me.DataTable4TableAdapter.ClearBeforeFill = True
        '
        'AvailablE_DRUGSTableAdapter1
        '
        Me.AvailablE_DRUGSTableAdapter1.ClearBeforeFill = True
        '
        'ph_out_dist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 453)
        Me.Controls.Add(Me.avalGBX)
        Me.Controls.Add(Me.disGBx)
        Me.Name = "ph_out_dist"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "اتلاف الادوية"
        Me.avalGBX.ResumeLayout(False)
        CType(Me.listgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.UNITTABLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEMTABLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.disGBx.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents avalGBX As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents disGBx As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents distbtn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents quntxt As System.Windows.Forms.TextBox
    Friend WithEvents distdate As System.Windows.Forms.TextBox
    Friend WithEvents listgrd As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DistrucT_PH_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.DISTRUCT_PH_TABLETableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RESONTXT As System.Windows.Forms.TextBox
    Friend WithEvents DataSet2 As clinic_system.DataSet2
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lstunit As System.Windows.Forms.ListBox
    Friend WithEvents lstitem As System.Windows.Forms.ListBox
    Friend WithEvents ITEMTABLEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ITEM_TABLETableAdapter As clinic_system.DataSet2TableAdapters.ITEM_TABLETableAdapter
    Friend WithEvents UNITTABLEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UNIT_TABLETableAdapter As clinic_system.DataSet2TableAdapters.UNIT_TABLETableAdapter
    Friend WithEvents DataTable4TableAdapter As clinic_system.DataSet2TableAdapters.DataTable4TableAdapter
    Friend WithEvents AvailablE_DRUGSTableAdapter1 As clinic_system.DataSet2TableAdapters.AVAILABLE_DRUGSTableAdapter

End Class
