Imports ComponentFactory.Krypton.Toolkit

Public Class logintopos

    ''' <summary>
    ''' False while the POS is locked; blockage refuses to close until it is True.
    ''' </summary>
    Public closeit As Boolean

    Private Sub logintopos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        blockage.Show()
    End Sub

    ''' <summary>
    ''' The overlay closes before this window does: a closed default instance comes back new,
    ''' with closeit False.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        If KryptonTextBox1.Text <> "" And ((KryptonTextBox1.Text = Form1.user1 And KryptonTextBox2.Text = Form1.pass1) Or (KryptonTextBox1.Text = Form1.user2 And KryptonTextBox2.Text = Form1.pass2)) Then
            closeit = True
            blockage.Close()
            Form1.Show()
            Me.Close()
        Else
            KryptonMessageBox.Show("The username or password is incorrect.", "Notice", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
