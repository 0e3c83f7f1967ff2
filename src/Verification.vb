''' <summary>
''' Gates start-up of the main form behind either a machine-bound serial or a limited count of trial
''' runs. Load derives a ten-character serial from the Windows product ID, registered owner and
''' registered organization read from the registry. If that serial equals the ProductPass value
''' stored under a subkey of HKEY_CLASSES_ROOT, Load opens the main form at once. Otherwise
''' ProductPass holds one letter of a trial counter, which Load counts down and shows on Button1,
''' and Button1 opens the main form while runs remain. Button3 derives the same serial, checks the
''' key typed in TextBox1 and stores it on a match, so the two derivations must stay identical.
''' </summary>
Public Class Verification
    ''' <summary>
    ''' Remaining trial runs, set by Load from the stored letter's position in validserial and read
    ''' by Button1_Click; zero means none are left.
    ''' </summary>
    Dim n As Integer
    Private Sub Verification_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' These defaults survive only when a registry read throws; each read that succeeds
        ' replaces its default, with Nothing when the value is absent.
        Dim productID As String = "dalredor"
        Dim registeredowner As String = "dalredor"
        Dim registeredOrganization As String = "dalredor"
        Dim ProductPassId As String = "dalredor"

        Try
            productID = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion", "ProductId", Nothing)
            registeredowner = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "RegisteredOwner", Nothing)
            registeredOrganization = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "RegisteredOrganization", Nothing)
            ProductPassId = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "ProductId", Nothing)
        Catch ex As Exception
        End Try

        ' Starts as the digits 1 to 0; a later pass rewrites a position only when its arithmetic
        ' succeeds, so untouched positions keep their digit.
        Dim serial(10) As Char
        serial = "1234567890"
        ' First pass: when the product ID is longer than the owner name, the character codes are
        ' summed pairwise, for example 'A' (65) plus 'B' (66) gives code 131; otherwise the
        ' owner's codes are subtracted. A sum over 255, a negative difference or an index past
        ' either string throws, the exception is swallowed and the digit stays. Exiting at i = 9
        ' limits each pass to the ten serial positions.
        If productID.Length > registeredowner.Length Then
            For i = 0 To registeredowner.Length
                Try
                    serial(i) = Convert.ToChar(Convert.ToByte(productID.Chars(i)) + Convert.ToByte(registeredowner.Chars(i)))
                Catch ex As Exception
                End Try
                If i = 9 Then
                    Exit For
                End If
            Next i
        Else
            For i = 0 To productID.Length
                Try
                    serial(i) = Convert.ToChar(Convert.ToByte(productID.Chars(i)) - Convert.ToByte(registeredowner.Chars(i)))
                Catch ex As Exception
                End Try
                If i = 9 Then
                    Exit For
                End If
            Next i
        End If

        ' Second pass adds the owner name's codes to the current serial, bounded by the
        ' organization name's length rather than the owner's.
        For i = 0 To registeredOrganization.Length
            Try
                serial(i) = Convert.ToChar(Convert.ToByte(registeredowner.Chars(i)) + Convert.ToByte(serial(i)))
            Catch ex As Exception
            End Try
            If i = 9 Then
                Exit For
            End If
        Next i
        ' The third and fourth passes subtract and then add the same product ID character. A
        ' position whose subtraction succeeds returns to its prior value when the addition
        ' succeeds too; where the subtraction would go negative, only the addition applies.
        For i = 0 To ProductPassId.Length
            Try
                serial(i) = Convert.ToChar(Convert.ToByte(serial(i)) - Convert.ToByte(ProductPassId.Chars(i)))
            Catch ex As Exception
            End Try
            If i = 9 Then
                Exit For
            End If
        Next i
        For i = 0 To ProductPassId.Length
            Try
                serial(i) = Convert.ToChar(Convert.ToByte(serial(i)) + Convert.ToByte(ProductPassId.Chars(i)))
            Catch ex As Exception
            End Try
            If i = 9 Then
                Exit For
            End If
        Next i

        ' A full match means a key was accepted earlier, so the trial counter below is skipped
        ' entirely.
        ProductPassId = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\Torrezo_Products", "ProductPass", Nothing)
        If New String(serial) = ProductPassId Then
            Dim frm As New mainfrm
            mainfrm.Show()
            Me.Hide()
            Exit Sub
        End If


        ' Trial counter: ProductPass holds one letter of validserial, and that letter's index is
        ' the run count shown on the next start.
        Dim validserial As String
        validserial = "abcdefghij"
        ProductPassId = ""
        ProductPassId = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\Torrezo_Products", "ProductPass", Nothing)
        ' A missing value also counts as empty, because VB's = treats Nothing as an empty string;
        ' the first run sets n to 9.
        If ProductPassId = "" Then
            My.Computer.Registry.ClassesRoot.CreateSubKey("Torrezo_Products")
            My.Computer.Registry.ClassesRoot.SetValue("ProductRun", "luck")
            n = 9
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Torrezo_Products", "ProductPass", "i")
        Else
            My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\Torrezo_Products", "ProductPass", ProductPassId)
            ' n keeps its field default of 0 when no letter matches, for example when a stored
            ' serial failed the check above, which ends the trial.
            For i = 0 To 9
                If ProductPassId = validserial.Chars(i) Then
                    n = i
                End If
            Next i
            ' At the letter a the count is spent, so Button1 is disabled and the counter is not
            ' rewritten.
            If n = 0 Then
                Button1.Enabled = False
            End If
        End If
        ' Writes the letter one step lower. For example, stored h gives n = 7, the button reads
        ' &Try(7) and g is written for the next start.
        If n <> 0 Then
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Torrezo_Products", "ProductPass", validserial.Chars(n - 1))
        End If
        Button1.Text = "&Try" & "(" & n & ")"
    End Sub

    ''' <summary>
    ''' Activation repeats Load's serial derivation step for step; any change there must be mirrored
    ''' here or a stored key will stop matching at start-up.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        Dim productID As String = "dalredor"
        Dim registeredowner As String = "dalredor"
        Dim registeredOrganization As String = "dalredor"
        Dim ProductPassId As String = "dalredor"

        Try
            productID = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion", "ProductId", Nothing)
            registeredowner = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "RegisteredOwner", Nothing)
            registeredOrganization = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "RegisteredOrganization", Nothing)
            ProductPassId = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "ProductId", Nothing)
        Catch ex As Exception
        End Try

        Dim serial(10) As Char
        serial = "1234567890"
        If productID.Length > registeredowner.Length Then
            For i = 0 To registeredowner.Length
                Try
                    serial(i) = Convert.ToChar(Convert.ToByte(productID.Chars(i)) + Convert.ToByte(registeredowner.Chars(i)))
                Catch ex As Exception
                End Try
                If i = 9 Then
                    Exit For
                End If
            Next i
        Else
            For i = 0 To productID.Length
                Try
                    serial(i) = Convert.ToChar(Convert.ToByte(productID.Chars(i)) - Convert.ToByte(registeredowner.Chars(i)))
                Catch ex As Exception
                End Try
                If i = 9 Then
                    Exit For
                End If
            Next i
        End If

        For i = 0 To registeredOrganization.Length
            Try
                serial(i) = Convert.ToChar(Convert.ToByte(registeredowner.Chars(i)) + Convert.ToByte(serial(i)))
            Catch ex As Exception
            End Try
            If i = 9 Then
                Exit For
            End If
        Next i
        For i = 0 To ProductPassId.Length
            Try
                serial(i) = Convert.ToChar(Convert.ToByte(serial(i)) - Convert.ToByte(ProductPassId.Chars(i)))
            Catch ex As Exception
            End Try
            If i = 9 Then
                Exit For
            End If
        Next i
        For i = 0 To ProductPassId.Length
            Try
                serial(i) = Convert.ToChar(Convert.ToByte(serial(i)) + Convert.ToByte(ProductPassId.Chars(i)))
            Catch ex As Exception
            End Try
            If i = 9 Then
                Exit For
            End If
        Next i
        ' On a match the serial itself becomes ProductPass, which lets Load skip the trial on
        ' later starts; CreateSubKey makes sure the subkey exists before the write.
        If New String(serial) = TextBox1.Text Then
            My.Computer.Registry.ClassesRoot.CreateSubKey("Torrezo_Products")
            My.Computer.Registry.ClassesRoot.OpenSubKey("Torrezo_Products")
            My.Computer.Registry.ClassesRoot.SetValue("ProductPass", "luck")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Torrezo_Products", "ProductPass", Convert.ToString(New String(serial)))

            Dim frm As New mainfrm
            mainfrm.Show()
            Me.Hide()
        Else
            ' A wrong key closes the application instead of offering another attempt.
            MsgBox("Sorry, i've to close program", MsgBoxStyle.Critical, "Code Error")
            Application.Exit()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Switches the visible panel from GroupBox2 to GroupBox1.
        GroupBox2.Visible = False
        GroupBox1.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The main form opens only while trial runs remain, whatever the button's enabled state.
        If n = 0 Then
            Application.Exit()
            Exit Sub
        End If
        Dim frm As New mainfrm
        mainfrm.Show()
        Me.Hide()
    End Sub
End Class
