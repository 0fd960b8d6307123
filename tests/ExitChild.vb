''' <summary>
''' Started by StartTests as a program of its own: it starts SimplePOS as the program's Main does
''' and, once the first window is up, presses Exit in the wizard.
''' </summary>
Module ExitChild
    Sub Main()
        AddHandler Application.Idle,
            Sub()
                If Forms.Form1.Visible OrElse Not Forms.oobe.Visible Then Environment.Exit(2)
                Forms.oobe.KryptonButton2.PerformClick()
                Environment.Exit(3)
            End Sub
        SimplePOS.My.MyApplication.Main(New String() {})
    End Sub
End Module
