''' <summary>
''' Collects a POS name and two username/password pairs into Form1's fields while Form1 stays
''' hidden, then closes and opens the login form; the other button quits.
''' </summary>
Public Class oobe

    Private Sub oobe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Hide()
    End Sub

    ''' <summary>
    ''' End stops the application immediately, without the usual form closing events.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        End
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Form1.posname = KryptonTextBox1.Text
        Form1.user1 = KryptonTextBox2.Text
        Form1.pass1 = KryptonTextBox3.Text
        Form1.user2 = KryptonTextBox5.Text
        Form1.pass2 = KryptonTextBox4.Text
        Me.Close()
        ' With the name "Shop" the title becomes "SimplePOS - Shop".
        Form1.Text = "SimplePOS - " + Form1.posname
        logintopos.Show()

    End Sub
End Class
