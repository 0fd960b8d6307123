Imports System.Runtime.ExceptionServices

' Windows Forms under Mono draws from one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: each test runs on a thread of its own, where
''' My.Forms hands it fresh default instances, and answers the modal windows that a click opens.
''' </summary>
Module Ui

    ''' <summary>
    ''' The caption of the last message box that Answer closed.
    ''' </summary>
    Public LastMessage As String

    Friend Function Forms() As SimplePOS.My.MyProject.MyForms
        Return SimplePOS.My.MyProject.Forms
    End Function

    Sub OnOwnThread(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                End Try
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    open.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs the action once the modal window that the next step opens is up.
    ''' </summary>
    Sub Later(ByVal action As Action)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Clicks the button of that text in the message box that the next step shows.
    ''' </summary>
    Sub Answer(ByVal button As String)
        Later(Sub()
                  Dim box = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.GetType().Name = "MessageBoxForm")
                  LastMessage = box.Text
                  box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
              End Sub)
    End Sub

    ''' <summary>
    ''' Shows the main window as the program's start does, then fills the wizard and presses Finish.
    ''' </summary>
    Sub SetUp(ByVal name As String, ByVal user1 As String, ByVal pass1 As String, ByVal user2 As String, ByVal pass2 As String)
        Forms.Form1.Show()
        With Forms.oobe
            .KryptonTextBox1.Text = name
            .KryptonTextBox2.Text = user1
            .KryptonTextBox3.Text = pass1
            .KryptonTextBox5.Text = user2
            .KryptonTextBox4.Text = pass2
            .KryptonButton1.PerformClick()
        End With
    End Sub

    Sub LogIn(ByVal user As String, ByVal pass As String)
        With Forms.logintopos
            .KryptonTextBox1.Text = user
            .KryptonTextBox2.Text = pass
            .KryptonButton1.PerformClick()
        End With
    End Sub
End Module
