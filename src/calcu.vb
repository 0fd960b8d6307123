' Runs a left-to-right calculator. The OK handler seeds a running total from the numeric input and
' enables Panel1. Each operator handler applies the current input to that total and appends the
' step to Label3. The result handler copies the total to Label4, and the reset handler returns
' everything to the seeding state.
Imports ComponentFactory.Krypton.Toolkit

Public Class calcu
    ''' <summary>
    ''' Running total, declared without a type; the OK handler seeds it and the reset handler sets
    ''' it to 0.
    ''' </summary>
    Dim answer
    Private Sub calcu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Label3.Text = Label3.Text & " + " & KryptonNumericUpDown1.Value
        answer += KryptonNumericUpDown1.Value

    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        answer = KryptonNumericUpDown1.Value
        Panel1.Enabled = True
        Label5.Text = "Input:"
        KryptonButton5.Visible = False
        Label3.Text = answer
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        Label3.Text = Label3.Text & " * " & KryptonNumericUpDown1.Value
        ' Steps apply in click order with no precedence: seeding 6, then + 2, then * 3 gives 24,
        ' not 12, while Label3 reads 6 + 2 * 3.
        answer *= KryptonNumericUpDown1.Value
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Label3.Text = Label3.Text & " - " & KryptonNumericUpDown1.Value
        answer -= KryptonNumericUpDown1.Value
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Try
            ' Dividing by zero throws, and the catch discards it; since Label3 is updated only
            ' after the division, a failed step leaves both total and expression unchanged.
            answer /= KryptonNumericUpDown1.Value
            Label3.Text = Label3.Text & " / " & KryptonNumericUpDown1.Value
        Catch ex As Exception
        End Try


    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        Label3.Text = "0"
        Label4.Text = "0"
        answer = 0
        Panel1.Enabled = False
        Label5.Text = "Input first number, then press OK:"
        KryptonButton5.Visible = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        Label4.Text = answer
    End Sub

    Private Sub KryptonNumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonNumericUpDown1.ValueChanged

    End Sub
End Class
