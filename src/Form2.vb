''' <summary>
''' Hides this form when its menu item is clicked.
''' </summary>
Public Class Form2

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Hide only sets the form invisible; unlike Close, the instance and its control state stay
        ' alive.
        Me.Hide()
    End Sub

End Class
