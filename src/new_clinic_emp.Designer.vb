<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class new_clinic_emp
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
        Me.emnumbertxt = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pertxt = New System.Windows.Forms.TextBox
        Me.alltxt = New System.Windows.Forms.TextBox
        Me.histxt = New System.Windows.Forms.TextBox
        Me.bloodtxt = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.heathnotxt = New System.Windows.Forms.TextBox
        Me.emnametxt = New System.Windows.Forms.TextBox
        Me.adsearchbtn = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CollegE_EMP_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.COLLEGE_EMP_TABLETableAdapter
        Me.CliniC_EMP_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter
        Me.HealtH_EM_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.HEALTH_EM_TABLETableAdapter
        Me.DataSet2 = New clinic_system.DataSet2
        Me.COLLEGEEMPTABLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COLLEGEEMPTABLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'emnumbertxt
        '
        Me.emnumbertxt.Location = New System.Drawing.Point(81, 8)
        Me.emnumbertxt.MaxLength = 11
        Me.emnumbertxt.Name = "emnumbertxt"
        Me.emnumbertxt.Size = New System.Drawing.Size(89, 20)
        Me.emnumbertxt.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Location = New System.Drawing.Point(316, 277)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 24)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "ا&غلاق"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(216, 278)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 24)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "&موافق"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pertxt)
        Me.GroupBox1.Controls.Add(Me.alltxt)
        Me.GroupBox1.Controls.Add(Me.histxt)
        Me.GroupBox1.Controls.Add(Me.bloodtxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 173)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ادخال البيانات "
        '
        'pertxt
        '
        Me.pertxt.Location = New System.Drawing.Point(209, 133)
        Me.pertxt.MaxLength = 11
        Me.pertxt.Name = "pertxt"
        Me.pertxt.Size = New System.Drawing.Size(89, 20)
        Me.pertxt.TabIndex = 4
        Me.pertxt.Text = "0"
        '
        'alltxt
        '
        Me.alltxt.Location = New System.Drawing.Point(22, 93)
        Me.alltxt.MaxLength = 250
        Me.alltxt.Multiline = True
        Me.alltxt.Name = "alltxt"
        Me.alltxt.Size = New System.Drawing.Size(276, 34)
        Me.alltxt.TabIndex = 3
        Me.alltxt.Text = "لا يوجد"
        '
        'histxt
        '
        Me.histxt.Location = New System.Drawing.Point(22, 53)
        Me.histxt.MaxLength = 250
        Me.histxt.Multiline = True
        Me.histxt.Name = "histxt"
        Me.histxt.Size = New System.Drawing.Size(276, 34)
        Me.histxt.TabIndex = 2
        Me.histxt.Text = "لا يوجد"
        '
        'bloodtxt
        '
        Me.bloodtxt.Location = New System.Drawing.Point(256, 25)
        Me.bloodtxt.MaxLength = 3
        Me.bloodtxt.Name = "bloodtxt"
        Me.bloodtxt.Size = New System.Drawing.Size(42, 20)
        Me.bloodtxt.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(304, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "تاريخ العائلة "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(304, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "نسبة التحمل"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(306, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "التحسس"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(304, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "زمرة الدم "
        '
        'heathnotxt
        '
        Me.heathnotxt.Location = New System.Drawing.Point(305, 9)
        Me.heathnotxt.Name = "heathnotxt"
        Me.heathnotxt.ReadOnly = True
        Me.heathnotxt.Size = New System.Drawing.Size(99, 20)
        Me.heathnotxt.TabIndex = 23
        '
        'emnametxt
        '
        Me.emnametxt.Location = New System.Drawing.Point(83, 39)
        Me.emnametxt.Name = "emnametxt"
        Me.emnametxt.ReadOnly = True
        Me.emnametxt.Size = New System.Drawing.Size(216, 20)
        Me.emnametxt.TabIndex = 24
        '
        'adsearchbtn
        '
        Me.adsearchbtn.Location = New System.Drawing.Point(180, 13)
        Me.adsearchbtn.Name = "adsearchbtn"
        Me.adsearchbtn.Size = New System.Drawing.Size(31, 19)
        Me.adsearchbtn.TabIndex = 25
        Me.adsearchbtn.Text = "..."
        Me.adsearchbtn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "اسم الموظف"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "الرقم الصحي"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "رقم الموظف"
        '
        'CollegE_EMP_TABLETableAdapter1
        '
        Me.CollegE_EMP_TABLETableAdapter1.ClearBeforeFill = True
        '
        'CliniC_EMP_TABLETableAdapter1
        '
        Me.CliniC_EMP_TABLETableAdapter1.ClearBeforeFill = True
        '
        'HealtH_EM_TABLETableAdapter1
        '
        Me.HealtH_EM_TABLETableAdapter1.ClearBeforeFill = True
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'COLLEGEEMPTABLEBindingSource
        '
        Me.COLLEGEEMPTABLEBindingSource.DataMember = "COLLEGE_EMP_TABLE"
        Me.COLLEGEEMPTABLEBindingSource.DataSource = Me.DataSet2
        '
        'new_clinic_emp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button3
        Me.ClientSize = New System.Drawing.Size(426, 315)
        Me.Controls.Add(Me.emnumbertxt)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.heathnotxt)
        Me.Controls.Add(Me.emnametxt)
        Me.Controls.Add(Me.adsearchbtn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "new_clinic_emp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "اضافة موظف للعيادة"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COLLEGEEMPTABLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents emnumbertxt As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pertxt As System.Windows.Forms.TextBox
    Friend WithEvents alltxt As System.Windows.Forms.TextBox
    Friend WithEvents histxt As System.Windows.Forms.TextBox
    Friend WithEvents bloodtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents heathnotxt As System.Windows.Forms.TextBox
    Friend WithEvents emnametxt As System.Windows.Forms.TextBox
    Friend WithEvents adsearchbtn As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CollegE_EMP_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.COLLEGE_EMP_TABLETableAdapter
    Friend WithEvents CliniC_EMP_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter
    Friend WithEvents HealtH_EM_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.HEALTH_EM_TABLETableAdapter
    Friend WithEvents DataSet2 As clinic_system.DataSet2
    Friend WithEvents COLLEGEEMPTABLEBindingSource As System.Windows.Forms.BindingSource
End Class
