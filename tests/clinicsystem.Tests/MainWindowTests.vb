''' <summary>
''' Drives the main window from sign-in to exit, and checks the about box. The first test answers
''' the login screen as admin, clicks every item under every top menu, and expects each listed
''' screen among the open forms. Closing the main window must then leave no form open, the sign-in
''' form disposed, and settings not saved on exit. The second test checks the product name, version
''' and company text that the about box shows.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub MenuOpensEveryScreenAndClosingEndsProgram()
        Db.Use()
        Dim main As New mainfrm
        Dim signIn As login = Nothing
        Ui.Answer(Of login)(Sub(f)
                                signIn = f
                                f.UsernameTextBox.Text = "admin"
                                f.PasswordTextBox.Text = "admin"
                                f.OK.PerformClick()
                            End Sub)
        Dim about As Boolean
        Ui.Answer(Of AboutBox1)(Sub(f)
                                    about = True
                                    f.Close()
                                End Sub)
        Ui.Run(Sub()
                   main.Show()
                   ' ToList copies each item collection before clicking, so the clicks never
                   ' change a collection while it is being enumerated. Cast(Of ToolStripMenuItem)
                   ' requires every top item and every dropdown entry to be a menu item; a
                   ' separator would throw here.
                   For Each menu In main.MenuStrip1.Items.Cast(Of ToolStripMenuItem)().ToList()
                       For Each item In menu.DropDownItems.Cast(Of ToolStripMenuItem)().ToList()
                           item.PerformClick()
                       Next
                   Next
               End Sub)
        Assert.True(about)
        Dim opened = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType()).ToList()
        For Each screen As Type In {GetType(createForm), GetType(formretrival), GetType(formlists), GetType(Form1),
                                    GetType(new_clinic_emp), GetType(doctoremfrm), GetType(ph_entry_frm), GetType(ph_out_st),
                                    GetType(ph_out_em), GetType(ph_out_dist), GetType(ph_out_emerg), GetType(USERACDEAC)}
            Assert.Contains(screen, opened)
        Next
        Ui.Run(Sub() main.Close())
        Assert.Empty(Application.OpenForms)
        ' Sign-in was only hidden when it closed; left undisposed, it fails in its finalizer at exit.
        Assert.True(signIn.IsDisposed)
        ' False means closing the program does not write My.Settings back, so values changed
        ' during tests are not kept.
        Assert.False(Global.clinic_system.My.MyProject.Application.SaveMySettingsOnExit)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheAssembly()
        Using f As New AboutBox1
            f.Show()
            Assert.Equal("نظام العيادة", f.LabelProductName.Text)
            Assert.Equal("Version 1.0.0.0", f.LabelVersion.Text)
            Assert.Equal("عيادة الكلية", f.LabelCompanyName.Text)
        End Using
    End Sub
End Class
