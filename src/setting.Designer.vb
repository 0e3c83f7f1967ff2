<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class setting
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
        Me.ServerLabel = New System.Windows.Forms.Label
        Me.ServerTxt = New System.Windows.Forms.TextBox
        Me.DatabaseLabel = New System.Windows.Forms.Label
        Me.DatabaseTxt = New System.Windows.Forms.TextBox
        Me.UserLabel = New System.Windows.Forms.Label
        Me.UserTxt = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordTxt = New System.Windows.Forms.TextBox
        Me.SaveBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ServerLabel
        '
        Me.ServerLabel.AutoSize = True
        Me.ServerLabel.Location = New System.Drawing.Point(250, 23)
        Me.ServerLabel.Name = "ServerLabel"
        Me.ServerLabel.TabIndex = 0
        Me.ServerLabel.Text = "الخادم"
        '
        'ServerTxt
        '
        Me.ServerTxt.Location = New System.Drawing.Point(20, 20)
        Me.ServerTxt.Name = "ServerTxt"
        Me.ServerTxt.Size = New System.Drawing.Size(220, 20)
        Me.ServerTxt.TabIndex = 1
        '
        'DatabaseLabel
        '
        Me.DatabaseLabel.AutoSize = True
        Me.DatabaseLabel.Location = New System.Drawing.Point(250, 58)
        Me.DatabaseLabel.Name = "DatabaseLabel"
        Me.DatabaseLabel.TabIndex = 2
        Me.DatabaseLabel.Text = "قاعدة البيانات"
        '
        'DatabaseTxt
        '
        Me.DatabaseTxt.Location = New System.Drawing.Point(20, 55)
        Me.DatabaseTxt.Name = "DatabaseTxt"
        Me.DatabaseTxt.Size = New System.Drawing.Size(220, 20)
        Me.DatabaseTxt.TabIndex = 3
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.Location = New System.Drawing.Point(250, 93)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.TabIndex = 4
        Me.UserLabel.Text = "اسم المستخدم"
        '
        'UserTxt
        '
        Me.UserTxt.Location = New System.Drawing.Point(20, 90)
        Me.UserTxt.Name = "UserTxt"
        Me.UserTxt.Size = New System.Drawing.Size(220, 20)
        Me.UserTxt.TabIndex = 5
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(250, 128)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.TabIndex = 6
        Me.PasswordLabel.Text = "كلمة المرور"
        '
        'PasswordTxt
        '
        Me.PasswordTxt.Location = New System.Drawing.Point(20, 125)
        Me.PasswordTxt.Name = "PasswordTxt"
        Me.PasswordTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTxt.Size = New System.Drawing.Size(220, 20)
        Me.PasswordTxt.TabIndex = 7
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(165, 160)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(75, 23)
        Me.SaveBtn.TabIndex = 8
        Me.SaveBtn.Text = "حفظ"
        Me.SaveBtn.UseVisualStyleBackColor = True
        '
        'CancelBtn
        '
        Me.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBtn.Location = New System.Drawing.Point(84, 160)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 9
        Me.CancelBtn.Text = "الغاء"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'setting
        '
        Me.AcceptButton = Me.SaveBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelBtn
        Me.ClientSize = New System.Drawing.Size(340, 200)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.ServerTxt)
        Me.Controls.Add(Me.ServerLabel)
        Me.Controls.Add(Me.DatabaseTxt)
        Me.Controls.Add(Me.DatabaseLabel)
        Me.Controls.Add(Me.UserTxt)
        Me.Controls.Add(Me.UserLabel)
        Me.Controls.Add(Me.PasswordTxt)
        Me.Controls.Add(Me.PasswordLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "setting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اعدادات الاتصال بقاعدة البيانات"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents ServerTxt As System.Windows.Forms.TextBox
    Friend WithEvents DatabaseLabel As System.Windows.Forms.Label
    Friend WithEvents DatabaseTxt As System.Windows.Forms.TextBox
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents UserTxt As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTxt As System.Windows.Forms.TextBox
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
End Class
