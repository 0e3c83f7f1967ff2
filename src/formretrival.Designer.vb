<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formretrival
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.takenformdate = New System.Windows.Forms.DateTimePicker()
        Me.healthNoTxt = New System.Windows.Forms.TextBox()
        Me.NameTxt = New System.Windows.Forms.TextBox()
        Me.formNo = New System.Windows.Forms.TextBox()
        Me.PNumberTxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ForM_TABLETableAdapter1 = New DataSet2TableAdapters.FORM_TABLETableAdapter()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(235, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 19)
        Me.Button2.TabIndex = 28
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(381, 125)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "ارجاع نموذج"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'takenformdate
        '
        Me.takenformdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.takenformdate.Location = New System.Drawing.Point(129, 79)
        Me.takenformdate.Name = "takenformdate"
        Me.takenformdate.Size = New System.Drawing.Size(100, 20)
        Me.takenformdate.TabIndex = 26
        '
        'healthNoTxt
        '
        Me.healthNoTxt.Location = New System.Drawing.Point(381, 13)
        Me.healthNoTxt.MaxLength = 8
        Me.healthNoTxt.Name = "healthNoTxt"
        Me.healthNoTxt.Size = New System.Drawing.Size(100, 20)
        Me.healthNoTxt.TabIndex = 23
        '
        'NameTxt
        '
        Me.NameTxt.Location = New System.Drawing.Point(129, 44)
        Me.NameTxt.MaxLength = 11
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.ReadOnly = True
        Me.NameTxt.Size = New System.Drawing.Size(220, 20)
        Me.NameTxt.TabIndex = 24
        '
        'formNo
        '
        Me.formNo.Location = New System.Drawing.Point(129, 118)
        Me.formNo.MaxLength = 5
        Me.formNo.Name = "formNo"
        Me.formNo.Size = New System.Drawing.Size(100, 20)
        Me.formNo.TabIndex = 25
        '
        'PNumberTxt
        '
        Me.PNumberTxt.Location = New System.Drawing.Point(129, 13)
        Me.PNumberTxt.MaxLength = 11
        Me.PNumberTxt.Name = "PNumberTxt"
        Me.PNumberTxt.Size = New System.Drawing.Size(100, 20)
        Me.PNumberTxt.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(278, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "رقم المريض الصحي"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "رقــــم النمـــــوذج"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "التـــــــــاريـــــــــــخ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "اســم المريــــــــض"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "رقم المريض الجامعي"
        '
        'ForM_TABLETableAdapter1
        '
        Me.ForM_TABLETableAdapter1.ClearBeforeFill = True
        '
        'formretrival
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 160)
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
        Me.Name = "formretrival"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ارجاع نموذج"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents takenformdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents healthNoTxt As System.Windows.Forms.TextBox
    Friend WithEvents NameTxt As System.Windows.Forms.TextBox
    Friend WithEvents formNo As System.Windows.Forms.TextBox
    Friend WithEvents PNumberTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ForM_TABLETableAdapter1 As DataSet2TableAdapters.FORM_TABLETableAdapter
End Class
