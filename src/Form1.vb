''' <summary>
''' Each button hides the menu and shows its screen's default instance; that screen's Back
''' button shows the menu again.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Form2 is the form's default instance, so every click shows the same form again, keeping the
    ''' picks it had when its Back hid it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Buttons 1 to 6 carry, in order, the texts Armors, Weapons, Accessory, Legendary Weapons,
    ''' Legendary Armors and Legendary Accessories that the tests click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form6.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form10.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form13.Show()
        Me.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form15.Show()
        Me.Hide()
    End Sub
End Class
