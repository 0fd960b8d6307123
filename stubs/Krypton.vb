' Stand-in for the Krypton toolkit, which no registry here serves: only the members that
' SimplePOS calls, each built on the matching Windows Forms class, which does the real work.

Public Class KryptonForm
    Inherits Form
End Class

''' <summary>
''' The Values of a button or label: its Text is the control's own.
''' </summary>
Public Class KryptonValues
    Private ReadOnly owner As Control

    Public Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Public Property Text As String
        Get
            Return owner.Text
        End Get
        Set(ByVal value As String)
            owner.Text = value
        End Set
    End Property
End Class

Public Class KryptonButton
    Inherits Button

    Public ReadOnly Property Values As New KryptonValues(Me)
End Class

Public Class KryptonLabel
    Inherits Label

    Public ReadOnly Property Values As New KryptonValues(Me)

    Public Sub New()
        AutoSize = True
    End Sub
End Class

Public Class KryptonNumericUpDown
    Inherits NumericUpDown
End Class

Public Class KryptonTextBox
    Inherits TextBox
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonMessageBox
    Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(text, caption, buttons, icon)
    End Function
End Class
