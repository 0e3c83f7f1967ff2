' Login dialog: looks up the entered username and password through the table adapter, stores the
' matching rows and their EM_NO in appvar, and closes the form on success. A lookup exception
' opens the setting dialog. Running out of attempts, or closing without exactly one matching row,
' exits the application.
Imports System.Data.OleDb
Public Class login

    ''' <summary>
    ''' Attempts left. Each lookup that does not return exactly one row takes one off, and reaching
    ''' 0 closes the form, which login_FormClosed turns into an exit.
    ''' </summary>
    Dim count As Integer = 5
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Try
            appvar.user_table = Me.CliniC_STUFF_TABLETableAdapter.GetLogin(Me.UsernameTextBox.Text, Me.PasswordTextBox.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "خطأ")
            setting.ShowDialog(Me)
            Exit Sub
        End Try
        ' No match and duplicate matches both count as a failed attempt.
        If appvar.user_table.Rows.Count <> 1 Then
            count = count - 1
            MsgBox(" خطأ : لديك" + count.ToString + " محالولات ", MsgBoxStyle.Information, "خطأ")
            UsernameTextBox.Text = Nothing
            PasswordTextBox.Text = Nothing
            UsernameTextBox.Focus()
        Else
            appvar.emp_num = appvar.user_table.Rows(0)("EM_NO")
            ' Clearing the rows makes login_FormClosed see a count other than 1. An inactive
            ' employee does not use up an attempt.
            If appvar.user_table.Rows(0)("ACTIVE") = 0 Then
                appvar.user_table.Rows.Clear()
                MsgBox("هذا الموظف لم يعد يعمل في العيادة")
                Exit Sub
            Else
                Me.Close()
            End If

        End If

        If count = 0 Then
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Application.Exit()
    End Sub
 
    Private Sub login_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Exactly one row marks a successful login. Any other count, including the cleared
        ' inactive case, ends the program.
        If appvar.user_table.Rows.Count <> 1 Then
            Application.Exit()
        End If
    End Sub

    Private Sub UsernameTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UsernameTextBox.KeyPress
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            e.KeyChar = Convert.ToChar(0)
            PasswordTextBox.Focus()
        End If
    End Sub

    Private Sub PasswordTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PasswordTextBox.KeyPress
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            e.KeyChar = Convert.ToChar(0)
            OK_Click(Me, e)
        End If
    End Sub

    Private Sub login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.CliniC_STUFF_TABLETableAdapter.Fill(Me.DataSet1.CLINIC_STUFF_TABLE)
        Catch ex As Exception
            setting.ShowDialog(Me)
            Me.Close()
        End Try

    End Sub
End Class
