' Keeps running totals on Form1 up to date: KryptonButton2 adds the entered amount to monearn and
' KryptonButton1 subtracts it. Each handler then asks whether to also move saletot by one, and
' closes the form on either answer.
Imports ComponentFactory.Krypton.Toolkit

Public Class addrem

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Try
            ' The money is updated before the question is asked, so answering No still keeps the
            ' added amount.
            Form1.monearn = Form1.monearn + KryptonNumericUpDown1.Value

            If KryptonMessageBox.Show("Would you like to add to the number of sales made?", "Notice", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Form1.saletot = Form1.saletot + 1
                Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            ' An exception skips the Close calls, leaving the form open, and any money change
            ' already made stays applied.
            MsgBox("An error occured adding the money.")
        End Try
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            Form1.monearn = Form1.monearn - KryptonNumericUpDown1.Value
            If KryptonMessageBox.Show("Would you like to take from the number of sales made?", "Notice", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Form1.saletot = Form1.saletot - 1
                Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox("An error occured removing the money.")
        End Try
    End Sub
End Class
