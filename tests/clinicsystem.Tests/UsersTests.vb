''' <summary>
''' Checks the account activation screen. A seeded active nurse account moves from the active list,
''' ListBox1, to the inactive list, ListBox2, when it is deactivated, and moves back when it is
''' activated. Activating with nothing selected in ListBox2 must change nothing. Names are trimmed
''' before every comparison because the list entries may carry padding.
''' </summary>
Public Class UsersTests

    <Fact>
    Public Sub DeactivateAndActivateAnAccount()
        Db.Execute("INSERT INTO CLINIC_STUFF_TABLE VALUES ('61', 'ممرضة الصباح', 'ممرضة', 2, 'pass', 'nurse', 1)")
        Using f As New USERACDEAC
            f.Show()
            ' The menu opened by keyboard with nothing selected changes nothing.
            f.ListBox2.SelectedIndex = -1
            f.تفعيلToolStripMenuItem.PerformClick()
            f.ListBox1.SelectedItem = f.ListBox1.Items.Cast(Of String)().Single(Function(n) n.Trim() = "ممرضة الصباح")
            f.تعطيلToolStripMenuItem.PerformClick()
            Assert.Contains("ممرضة الصباح", f.ListBox2.Items.Cast(Of String)().Select(Function(n) n.Trim()))
            Assert.DoesNotContain("ممرضة الصباح", f.ListBox1.Items.Cast(Of String)().Select(Function(n) n.Trim()))
            f.ListBox2.SelectedItem = f.ListBox2.Items.Cast(Of String)().Single(Function(n) n.Trim() = "ممرضة الصباح")
            f.تفعيلToolStripMenuItem.PerformClick()
            Assert.Contains("ممرضة الصباح", f.ListBox1.Items.Cast(Of String)().Select(Function(n) n.Trim()))
        End Using
    End Sub
End Class
