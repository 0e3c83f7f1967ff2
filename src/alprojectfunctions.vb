''' <summary>
''' Clears or checks only the text boxes that sit directly in the given collection; boxes inside
''' nested containers are not reached.
''' </summary>
Module alprojectfunctions

    Public Function ClearForm(ByVal ctrlCollection As System.Windows.Forms.Control.ControlCollection)

        For Each ctrl As Control In ctrlCollection

            If TypeOf ctrl Is TextBox Then ctrl.Text = vbNullString

        Next

        ' The result is always Nothing; only the cleared text matters.
        Return Nothing

    End Function

    Public Function IsFormFilled(ByVal ctrlCollection As System.Windows.Forms.Control.ControlCollection) As Boolean

        For Each ctrl As Control In ctrlCollection

            If TypeOf ctrl Is TextBox Then
                ' In VB an empty string equals Nothing, so a blank box fails the check.
                If ctrl.Text = Nothing Then Return False
            End If

        Next

        Return True

    End Function

End Module
