Public Class USERACDEAC
    ''' <summary>
    ''' act holds the rows returned by GetDataByact(1) and deAct those from GetDataByact(0); refrsh
    ''' reloads both, and the click handlers read them to turn a list position back into an EM_NO.
    ''' </summary>
    Dim act, deAct As DataTable
    ''' <summary>
    ''' Re-queries both sets and refills ListBox1 from act and ListBox2 from deAct in row order; it
    ''' returns Nothing, so callers use it only for this side effect.
    ''' </summary>
    Private Function refrsh()
        act = CliniC_STUFF_TABLETableAdapter1.GetDataByact(1)
        deAct = CliniC_STUFF_TABLETableAdapter1.GetDataByact(0)
        ListBox1.Items.Clear()
        For i = 0 To act.Rows.Count - 1
            ListBox1.Items.Add(act.Rows(i)("EM_NAME"))
        Next
        ListBox2.Items.Clear()
        For i = 0 To deAct.Rows.Count - 1
            ListBox2.Items.Add(deAct.Rows(i)("EM_NAME"))
        Next
        Return Nothing
    End Function
    Private Sub USERACDEAC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        refrsh()
    End Sub

    Private Sub تعطيلToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles تعطيلToolStripMenuItem.MouseMove
        ' This only fires while the pointer moves over the item, so the menu is already open; it
        ' is hidden again when ListBox1 has no selection.
        If ListBox1.SelectedIndex = -1 Then
            ContextMenuStrip1.Visible = False
        Else

            ContextMenuStrip1.Visible = True
        End If

    End Sub

    Private Sub تفعيلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تفعيلToolStripMenuItem.Click

        ' The list position doubles as the deAct row index. This holds only while refrsh fills
        ' ListBox2 in table row order and the list stays unsorted. The menu also opens by keyboard
        ' with nothing selected.
        If ListBox2.SelectedIndex = -1 Then Exit Sub
        CliniC_STUFF_TABLETableAdapter1.UpdateActiveById(1, CStr(deAct.Rows(ListBox2.SelectedIndex)("EM_NO")))
        refrsh()
    End Sub

    Private Sub تفعيلToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles تفعيلToolStripMenuItem.MouseMove
        If ListBox2.SelectedIndex = -1 Then
            ContextMenuStrip2.Visible = False
        Else

            ContextMenuStrip2.Visible = True
        End If
    End Sub

    Private Sub تعطيلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تعطيلToolStripMenuItem.Click
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ' Uses the same row-order mapping as the تفعيل handler, but against act and ListBox1;
        ' after the update, refrsh moves the name to ListBox2.
        CliniC_STUFF_TABLETableAdapter1.UpdateActiveById(0, CStr(act.Rows(ListBox1.SelectedIndex)("EM_NO")))
        refrsh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each menu click writes to the table at once, so closing leaves nothing unsaved.
        Me.Close()
    End Sub
End Class
