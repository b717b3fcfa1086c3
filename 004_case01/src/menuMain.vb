''' <summary>
''' Opens the bank screens from the main menu: each button's Click handler calls Show on the
''' matching form, menu1 to menu5, through its default instance. Show is modeless, so the menu stays
''' open and usable alongside any screen it has opened.
''' </summary>
Public Class menuMain

    Private Sub cmdMenu1_Click(sender As Object, e As EventArgs) Handles cmdMenu1.Click
        menu1.Show()
    End Sub

    Private Sub cmdMenu2_Click(sender As Object, e As EventArgs) Handles cmdMenu2.Click
        menu2.Show()
    End Sub

    Private Sub cmdMenu3_Click(sender As Object, e As EventArgs) Handles cmdMenu3.Click
        menu3.Show()
    End Sub

    Private Sub cmdMenu4_Click(sender As Object, e As EventArgs) Handles cmdMenu4.Click
        menu4.Show()
    End Sub

    Private Sub cmdMenu5_Click(sender As Object, e As EventArgs) Handles cmdMenu5.Click
        menu5.Show()
    End Sub
End Class
