''' <summary>
''' Cancels every attempt to close this form while logintopos.closeit is False, so it can close only
''' once that flag is True.
''' </summary>
Public Class blockage

    Private Sub blockage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If logintopos.closeit = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub blockage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
