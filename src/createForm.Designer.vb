<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class createForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PNumberTxt = New System.Windows.Forms.TextBox()
        Me.healthNoTxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NameTxt = New System.Windows.Forms.TextBox()
        Me.takenformdate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ForM_TABLETableAdapter1 = New clinic_system.DataSet2TableAdapters.FORM_TABLETableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.formNo = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "رقم المريض الجامعي"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(270, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "رقم المريض الصحي"
        '
        'PNumberTxt
        '
        Me.PNumberTxt.Location = New System.Drawing.Point(121, 9)
        Me.PNumberTxt.MaxLength = 11
        Me.PNumberTxt.Name = "PNumberTxt"
        Me.PNumberTxt.Size = New System.Drawing.Size(100, 20)
        Me.PNumberTxt.TabIndex = 1
        '
        'healthNoTxt
        '
        Me.healthNoTxt.Location = New System.Drawing.Point(373, 9)
        Me.healthNoTxt.MaxLength = 8
        Me.healthNoTxt.Name = "healthNoTxt"
        Me.healthNoTxt.Size = New System.Drawing.Size(100, 20)
        Me.healthNoTxt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "اســم المريــــــــض"
        '
        'NameTxt
        '
        Me.NameTxt.Location = New System.Drawing.Point(121, 40)
        Me.NameTxt.MaxLength = 11
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.ReadOnly = True
        Me.NameTxt.Size = New System.Drawing.Size(220, 20)
        Me.NameTxt.TabIndex = 1
        '
        'takenformdate
        '
        Me.takenformdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.takenformdate.Location = New System.Drawing.Point(121, 75)
        Me.takenformdate.Name = "takenformdate"
        Me.takenformdate.Size = New System.Drawing.Size(100, 20)
        Me.takenformdate.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "التـــــــــاريـــــــــــخ"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(373, 121)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "اعطاء نموذج"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ForM_TABLETableAdapter1
        '
        Me.ForM_TABLETableAdapter1.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(227, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 19)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "رقــــم النمـــــوذج"
        '
        'formNo
        '
        Me.formNo.Location = New System.Drawing.Point(121, 114)
        Me.formNo.MaxLength = 5
        Me.formNo.Name = "formNo"
        Me.formNo.Size = New System.Drawing.Size(100, 20)
        Me.formNo.TabIndex = 1
        '
        'createForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 156)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.takenformdate)
        Me.Controls.Add(Me.healthNoTxt)
        Me.Controls.Add(Me.NameTxt)
        Me.Controls.Add(Me.formNo)
        Me.Controls.Add(Me.PNumberTxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "createForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اصدار نموذج"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PNumberTxt As System.Windows.Forms.TextBox
    Friend WithEvents healthNoTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NameTxt As System.Windows.Forms.TextBox
    Friend WithEvents takenformdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ForM_TABLETableAdapter1 As clinic_system.DataSet2TableAdapters.FORM_TABLETableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents formNo As System.Windows.Forms.TextBox
End Class
