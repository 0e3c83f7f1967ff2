' Drives the start-up gate Verification through its trial state in the registry. After the key is
' cleared, the first Show offers Try(9) and the next offers Try(8). A stored ProductPass of "a"
' gives a disabled Try(0), a wrong activation code closes the gate with a message, and Try opens
' the main window and sign-in. Tests that rely on the count set the key first.
Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Public Sub TrialCountsDownOnEachStart()
        ' False makes a missing key no error.
        Registry.ClassesRoot.DeleteSubKeyTree("Torrezo_Products", False)
        For Each expected As String In {"&Try(9)", "&Try(8)"}
            Using gate As New Verification
                gate.Show()
                Assert.Equal(expected, gate.Button1.Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub NoRunsLeftDisablesTry()
        Registry.SetValue("HKEY_CLASSES_ROOT\Torrezo_Products", "ProductPass", "a")
        Using gate As New Verification
            gate.Show()
            Assert.Equal("&Try(0)", gate.Button1.Text)
            Assert.False(gate.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub WrongActivationCodeEndsProgram()
        Dim gate As New Verification
        gate.Show()
        gate.Button2.PerformClick()
        Assert.True(gate.GroupBox1.Visible)
        gate.TextBox1.Text = "0000000000"
        ' Run records and closes the message box that the wrong code raises.
        Ui.Run(Sub() gate.Button3.PerformClick())
        Assert.Equal("Sorry, i've to close program", Ui.Messages.Single())
        Assert.True(gate.IsDisposed)
    End Sub

    <Fact>
    Public Sub TryOpensMainWindowAndSignIn()
        Db.Use()
        Registry.ClassesRoot.DeleteSubKeyTree("Torrezo_Products", False)
        Dim signedIn As Boolean
        ' Queued before Run, since sign-in opens as a dialog once mainfrm is shown.
        Ui.Answer(Of login)(Sub(f)
                                f.UsernameTextBox.Text = "admin"
                                f.PasswordTextBox.Text = "admin"
                                f.OK.PerformClick()
                                signedIn = f.IsDisposed OrElse Not f.Visible
                            End Sub)
        Using gate As New Verification
            Ui.Run(Sub()
                       gate.Show()
                       gate.Button1.PerformClick()
                   End Sub)
            Assert.True(signedIn)
            Assert.False(gate.Visible)
            Dim main As mainfrm = Application.OpenForms.OfType(Of mainfrm)().Single()
            Assert.True(main.Visible)
            main.Dispose()
        End Using
    End Sub
End Class
