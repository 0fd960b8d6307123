Public Class Form1

    Public monearn As Decimal
    Public saletot As Integer
    Public posname, user1, pass1, user2, pass2 As String

    ''' <summary>
    ''' The wizard's own Load hides this window until a login shows it. Mono makes a form visible
    ''' again when its own Load returns, so the wizard opens once this window is shown.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        oobe.Show()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        addrem.ShowDialog()
        KryptonLabel1.Values.Text = "Money earned: $" & monearn
        KryptonLabel2.Values.Text = "Sales made: " & saletot
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        calcu.Show()
    End Sub
End Class
