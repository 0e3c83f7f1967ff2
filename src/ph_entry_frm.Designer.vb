<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ph_entry_frm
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.exdattxt = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.distlst = New System.Windows.Forms.ComboBox
        Me.itnmtxt = New System.Windows.Forms.TextBox
        Me.qunttxt = New System.Windows.Forms.TextBox
        Me.pricetxt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.entdate = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.itnum = New System.Windows.Forms.TextBox
        Me.unitlst = New System.Windows.Forms.ListBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.EntrY_PH_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.ENTRY_PH_TABLETableAdapter
        Me.IteM_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.ITEM_TABLETableAdapter
        Me.UniT_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.UNIT_TABLETableAdapter
        Me.AvailablE_DRUGSTableAdapter1 = New clinic_system.DataSet2TableAdapters.AVAILABLE_DRUGSTableAdapter
        Me.Label8 = New System.Windows.Forms.Label
        Me.serailtxt = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(464, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "ادخال"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'exdattxt
        '
        Me.exdattxt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.exdattxt.Location = New System.Drawing.Point(80, 152)
        Me.exdattxt.Name = "exdattxt"
        Me.exdattxt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.exdattxt.Size = New System.Drawing.Size(104, 20)
        Me.exdattxt.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "المادة"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "تاريخ الادخال"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "الكمية"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "الوحدة"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "سعر الوحدة"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "تاريخ الانتهاء"
        '
        'distlst
        '
        Me.distlst.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.distlst.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.distlst.FormattingEnabled = True
        Me.distlst.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.distlst.ItemHeight = 13
        Me.distlst.Items.AddRange(New Object() {"مؤسسة الواحة", "كلية الهندسة", "شراء"})
        Me.distlst.Location = New System.Drawing.Point(80, 178)
        Me.distlst.Name = "distlst"
        Me.distlst.Size = New System.Drawing.Size(104, 21)
        Me.distlst.TabIndex = 6
        '
        'itnmtxt
        '
        Me.itnmtxt.Enabled = False
        Me.itnmtxt.Location = New System.Drawing.Point(80, 40)
        Me.itnmtxt.Name = "itnmtxt"
        Me.itnmtxt.Size = New System.Drawing.Size(188, 20)
        Me.itnmtxt.TabIndex = 1
        '
        'qunttxt
        '
        Me.qunttxt.Location = New System.Drawing.Point(80, 96)
        Me.qunttxt.MaxLength = 3
        Me.qunttxt.Name = "qunttxt"
        Me.qunttxt.Size = New System.Drawing.Size(104, 20)
        Me.qunttxt.TabIndex = 3
        '
        'pricetxt
        '
        Me.pricetxt.Location = New System.Drawing.Point(80, 122)
        Me.pricetxt.Name = "pricetxt"
        Me.pricetxt.Size = New System.Drawing.Size(104, 20)
        Me.pricetxt.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "الجهة الموفدة"
        '
        'entdate
        '
        Me.entdate.Enabled = False
        Me.entdate.Location = New System.Drawing.Point(77, 8)
        Me.entdate.Name = "entdate"
        Me.entdate.Size = New System.Drawing.Size(78, 20)
        Me.entdate.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(274, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(29, 19)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Button2, "اضافة")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(323, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(29, 19)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Button3, "للإضافة و بحث متقدم")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'itnum
        '
        Me.itnum.Location = New System.Drawing.Point(274, 40)
        Me.itnum.Name = "itnum"
        Me.itnum.Size = New System.Drawing.Size(43, 20)
        Me.itnum.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.itnum, "رقم الدواء")
        '
        'unitlst
        '
        Me.unitlst.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unitlst.FormattingEnabled = True
        Me.unitlst.ItemHeight = 18
        Me.unitlst.Location = New System.Drawing.Point(80, 68)
        Me.unitlst.Name = "unitlst"
        Me.unitlst.Size = New System.Drawing.Size(188, 22)
        Me.unitlst.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.phar
        Me.PictureBox1.Location = New System.Drawing.Point(368, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(171, 186)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'EntrY_PH_TABLETableAdapter1
        '
        Me.EntrY_PH_TABLETableAdapter1.ClearBeforeFill = True
        '
        'IteM_TABLETableAdapter1
        '
        Me.IteM_TABLETableAdapter1.ClearBeforeFill = True
        '
        'UniT_TABLETableAdapter1
        '
        Me.UniT_TABLETableAdapter1.ClearBeforeFill = True
        '
        'AvailablE_DRUGSTableAdapter1
        '
        Me.AvailablE_DRUGSTableAdapter1.ClearBeforeFill = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(161, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "الرقم التسلسلي"
        '
        'serailtxt
        '
        Me.serailtxt.Enabled = False
        Me.serailtxt.Location = New System.Drawing.Point(250, 8)
        Me.serailtxt.Name = "serailtxt"
        Me.serailtxt.Size = New System.Drawing.Size(112, 20)
        Me.serailtxt.TabIndex = 1
        '
        'ph_entry_frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(549, 238)
        Me.Controls.Add(Me.serailtxt)
        Me.Controls.Add(Me.unitlst)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.entdate)
        Me.Controls.Add(Me.pricetxt)
        Me.Controls.Add(Me.itnum)
        Me.Controls.Add(Me.qunttxt)
        Me.Controls.Add(Me.itnmtxt)
        Me.Controls.Add(Me.distlst)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.exdattxt)
        Me.Controls.Add(Me.Button1)
        Me.Name = "ph_entry_frm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "ادخل صيدلية"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents exdattxt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents distlst As System.Windows.Forms.ComboBox
    Friend WithEvents itnmtxt As System.Windows.Forms.TextBox
    Friend WithEvents qunttxt As System.Windows.Forms.TextBox
    Friend WithEvents pricetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents entdate As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents itnum As System.Windows.Forms.TextBox
    Friend WithEvents unitlst As System.Windows.Forms.ListBox
    Friend WithEvents EntrY_PH_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.ENTRY_PH_TABLETableAdapter
    Friend WithEvents IteM_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.ITEM_TABLETableAdapter
    Friend WithEvents UniT_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.UNIT_TABLETableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents AvailablE_DRUGSTableAdapter1 As clinic_system.DataSet2TableAdapters.AVAILABLE_DRUGSTableAdapter
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents serailtxt As System.Windows.Forms.TextBox
End Class
