<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainfrm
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.StudentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.createFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.formretrivalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.formlistsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Form1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.new_clinic_empToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.doctoremfrmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PharmacyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ph_entry_frmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ph_out_stToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ph_out_emToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ph_out_distToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ph_out_emergToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.USERACDEACToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutBox1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CollegE_ST_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.COLLEGE_ST_TABLETableAdapter
        Me.CliniC_STUDENT_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.CLINIC_STUDENT_TABLETableAdapter
        Me.CollegE_EMP_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.COLLEGE_EMP_TABLETableAdapter
        Me.CliniC_EMP_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StudentsToolStripMenuItem, Me.EmployeesToolStripMenuItem, Me.PharmacyToolStripMenuItem, Me.SystemToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(692, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StudentsToolStripMenuItem
        '
        Me.StudentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.createFormToolStripMenuItem, Me.formretrivalToolStripMenuItem, Me.formlistsToolStripMenuItem, Me.Form1ToolStripMenuItem})
        Me.StudentsToolStripMenuItem.Name = "StudentsToolStripMenuItem"
        Me.StudentsToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.StudentsToolStripMenuItem.Text = "الطلاب"
        '
        'createFormToolStripMenuItem
        '
        Me.createFormToolStripMenuItem.Name = "createFormToolStripMenuItem"
        Me.createFormToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.createFormToolStripMenuItem.Text = "اصدار نموذج"
        '
        'formretrivalToolStripMenuItem
        '
        Me.formretrivalToolStripMenuItem.Name = "formretrivalToolStripMenuItem"
        Me.formretrivalToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.formretrivalToolStripMenuItem.Text = "ارجاع نموذج"
        '
        'formlistsToolStripMenuItem
        '
        Me.formlistsToolStripMenuItem.Name = "formlistsToolStripMenuItem"
        Me.formlistsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.formlistsToolStripMenuItem.Text = "استعلام نماذج"
        '
        'Form1ToolStripMenuItem
        '
        Me.Form1ToolStripMenuItem.Name = "Form1ToolStripMenuItem"
        Me.Form1ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Form1ToolStripMenuItem.Text = "تقرير الطلاب"
        '
        'EmployeesToolStripMenuItem
        '
        Me.EmployeesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.new_clinic_empToolStripMenuItem, Me.doctoremfrmToolStripMenuItem})
        Me.EmployeesToolStripMenuItem.Name = "EmployeesToolStripMenuItem"
        Me.EmployeesToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.EmployeesToolStripMenuItem.Text = "الموظفين"
        '
        'new_clinic_empToolStripMenuItem
        '
        Me.new_clinic_empToolStripMenuItem.Name = "new_clinic_empToolStripMenuItem"
        Me.new_clinic_empToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.new_clinic_empToolStripMenuItem.Text = "اضافة موظف للعيادة"
        '
        'doctoremfrmToolStripMenuItem
        '
        Me.doctoremfrmToolStripMenuItem.Name = "doctoremfrmToolStripMenuItem"
        Me.doctoremfrmToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.doctoremfrmToolStripMenuItem.Text = "علاج الموظفين"
        '
        'PharmacyToolStripMenuItem
        '
        Me.PharmacyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ph_entry_frmToolStripMenuItem, Me.ph_out_stToolStripMenuItem, Me.ph_out_emToolStripMenuItem, Me.ph_out_distToolStripMenuItem, Me.ph_out_emergToolStripMenuItem})
        Me.PharmacyToolStripMenuItem.Name = "PharmacyToolStripMenuItem"
        Me.PharmacyToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.PharmacyToolStripMenuItem.Text = "الصيدلية"
        '
        'ph_entry_frmToolStripMenuItem
        '
        Me.ph_entry_frmToolStripMenuItem.Name = "ph_entry_frmToolStripMenuItem"
        Me.ph_entry_frmToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ph_entry_frmToolStripMenuItem.Text = "ادخل صيدلية"
        '
        'ph_out_stToolStripMenuItem
        '
        Me.ph_out_stToolStripMenuItem.Name = "ph_out_stToolStripMenuItem"
        Me.ph_out_stToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ph_out_stToolStripMenuItem.Text = "صرف ادوية للطلاب"
        '
        'ph_out_emToolStripMenuItem
        '
        Me.ph_out_emToolStripMenuItem.Name = "ph_out_emToolStripMenuItem"
        Me.ph_out_emToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ph_out_emToolStripMenuItem.Text = "صرف للموظف"
        '
        'ph_out_distToolStripMenuItem
        '
        Me.ph_out_distToolStripMenuItem.Name = "ph_out_distToolStripMenuItem"
        Me.ph_out_distToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ph_out_distToolStripMenuItem.Text = "اتلاف الادوية"
        '
        'ph_out_emergToolStripMenuItem
        '
        Me.ph_out_emergToolStripMenuItem.Name = "ph_out_emergToolStripMenuItem"
        Me.ph_out_emergToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ph_out_emergToolStripMenuItem.Text = "الطوارئ"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USERACDEACToolStripMenuItem, Me.AboutBox1ToolStripMenuItem})
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.SystemToolStripMenuItem.Text = "النظام"
        '
        'USERACDEACToolStripMenuItem
        '
        Me.USERACDEACToolStripMenuItem.Name = "USERACDEACToolStripMenuItem"
        Me.USERACDEACToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.USERACDEACToolStripMenuItem.Text = "تعطيل و تفعيل الموظفين"
        '
        'AboutBox1ToolStripMenuItem
        '
        Me.AboutBox1ToolStripMenuItem.Name = "AboutBox1ToolStripMenuItem"
        Me.AboutBox1ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AboutBox1ToolStripMenuItem.Text = "نبدة عن"
        '
        'CollegE_ST_TABLETableAdapter1
        '
        Me.CollegE_ST_TABLETableAdapter1.ClearBeforeFill = True
        '
        'CliniC_STUDENT_TABLETableAdapter1
        '
        Me.CliniC_STUDENT_TABLETableAdapter1.ClearBeforeFill = True
        '
        'CollegE_EMP_TABLETableAdapter1
        '
        Me.CollegE_EMP_TABLETableAdapter1.ClearBeforeFill = True
        '
        'CliniC_EMP_TABLETableAdapter1
        '
        Me.CliniC_EMP_TABLETableAdapter1.ClearBeforeFill = True
        '
        'mainfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 466)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "mainfrm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "العيادة"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StudentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents createFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents formretrivalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents formlistsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Form1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents new_clinic_empToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents doctoremfrmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PharmacyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ph_entry_frmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ph_out_stToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ph_out_emToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ph_out_distToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ph_out_emergToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USERACDEACToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutBox1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollegE_ST_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.COLLEGE_ST_TABLETableAdapter
    Friend WithEvents CliniC_STUDENT_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.CLINIC_STUDENT_TABLETableAdapter
    Friend WithEvents CollegE_EMP_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.COLLEGE_EMP_TABLETableAdapter
    Friend WithEvents CliniC_EMP_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter
End Class
