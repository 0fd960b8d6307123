''' <summary>
''' End-to-end tests that drive SimplePOS's windows as a user would. StartTests runs ExitChild as a
''' separate mono process because the check needs the program's own Main. Every other test runs
''' inside OnOwnThread, so each gets fresh default form instances. Most tests call SetUp and then
''' LogIn, since login compares against the pairs that Form1 keeps and Form1 shows only after a
''' correct login. Modal dialogs and message boxes are answered through Later or Answer, queued
''' before the click that opens them.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsOnlyTheWizardAndExitEndsTheProgram()
        ' CodeBase is a URI, so LocalPath turns it into a file path; the quotes keep a path with
        ' spaces as one argument.
        Dim child = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(ExitChild).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        Assert.True(child.WaitForExit(60000))
        ' ExitChild exits with 2 if the wizard is not the only window at first idle, and with 3 if
        ' pressing Exit returns, so 0 can only come from the program ending itself.
        Assert.Equal(0, child.ExitCode)
    End Sub

    <Fact>
    Public Sub FinishKeepsTheSetupAndOpensTheLogin()
        OnOwnThread(
            Sub()
                SetUp("Corner Shop", "alice", "pw1", "bob", "pw2")
                Dim main = Forms.Form1
                Assert.Equal({"Corner Shop", "alice", "pw1", "bob", "pw2"}, {main.posname, main.user1, main.pass1, main.user2, main.pass2})
                Assert.Equal("SimplePOS - Corner Shop", main.Text)
                Assert.False(main.Visible)
                Assert.True(Forms.logintopos.Visible)
                Assert.True(Forms.blockage.Visible)
            End Sub)
    End Sub
End Class

Public Class LoginTests

    <Fact>
    Public Sub SecondUserUnlocks()
        OnOwnThread(
            Sub()
                SetUp("Corner Shop", "alice", "pw1", "bob", "pw2")
                Dim loginWindow = Forms.logintopos
                Dim overlay = Forms.blockage
                ' bob/pw2 matches only the second pair, so this exercises the Or branch of the
                ' check.
                LogIn("bob", "pw2")
                Assert.True(overlay.IsDisposed)
                Assert.True(loginWindow.IsDisposed)
                Assert.True(Forms.Form1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongOrEmptyPairIsRefused()
        OnOwnThread(
            Sub()
                ' With an empty second pair, the "" / "" attempt would match user2/pass2 if the
                ' check did not require a non-empty username; alice/pw2 mixes the first user with
                ' the second password.
                SetUp("Corner Shop", "alice", "pw1", "", "")
                For Each pair In {({"alice", "pw2"}), ({"", ""})}
                    LastMessage = Nothing
                    ' Queued before LogIn, because the modal message box blocks PerformClick until
                    ' it is closed.
                    Answer("OK")
                    LogIn(pair(0), pair(1))
                    Assert.Equal("Notice", LastMessage)
                    Assert.True(Forms.blockage.Visible)
                    Assert.True(Forms.logintopos.Visible)
                    Assert.False(Forms.Form1.Visible)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub OverlayRefusesToCloseUntilUnlocked()
        OnOwnThread(
            Sub()
                ' Without SetUp, this thread's fresh logintopos has closeit False, so the first
                ' Close is refused.
                Dim overlay = Forms.blockage
                overlay.Show()
                overlay.Close()
                Assert.True(overlay.Visible)
                Forms.logintopos.closeit = True
                overlay.Close()
                Assert.True(overlay.IsDisposed)
            End Sub)
    End Sub
End Class

Public Class SalesTests

    <Fact>
    Public Sub AddWithYesShowsTheNewFigures()
        OnOwnThread(
            Sub()
                SetUp("Corner Shop", "alice", "pw1", "bob", "pw2")
                LogIn("alice", "pw1")
                Dim main = Forms.Form1
                ' addrem opens through ShowDialog, which blocks the click below; the timer fills
                ' and confirms it while the dialog runs.
                Later(Sub()
                          Forms.addrem.KryptonNumericUpDown1.Value = 25
                          Answer("Yes")
                          Forms.addrem.KryptonButton2.PerformClick()
                      End Sub)
                main.KryptonButton1.PerformClick()
                ' monearn goes from 0 to 25 and saletot from 0 to 1.
                Assert.Equal("Money earned: $25", main.KryptonLabel1.Text)
                Assert.Equal("Sales made: 1", main.KryptonLabel2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemoveWithNoLowersTheEarningsOnly()
        OnOwnThread(
            Sub()
                Dim window = Forms.addrem
                window.Show()
                window.KryptonNumericUpDown1.Value = 5
                Answer("No")
                window.KryptonButton1.PerformClick()
                ' monearn goes from 0 to -5; answering No leaves saletot at 0.
                Assert.Equal(-5D, Forms.Form1.monearn)
                Assert.Equal(0, Forms.Form1.saletot)
                Assert.True(window.IsDisposed)
            End Sub)
    End Sub
End Class

Public Class CalculatorTests

    <Fact>
    Public Sub OperatorsApplyLeftToRightAndDivisionByZeroChangesNothing()
        OnOwnThread(
            Sub()
                SetUp("Corner Shop", "alice", "pw1", "bob", "pw2")
                LogIn("alice", "pw1")
                Forms.Form1.KryptonButton2.PerformClick()
                Dim calc = Forms.calcu
                ' Trace: 2, then +3 gives 5, *4 gives 20, -5 gives 15, /0 is skipped and leaves no
                ' text, /3 gives 5.
                For Each stepTaken In {(2, calc.KryptonButton5), (3, calc.KryptonButton1), (4, calc.KryptonButton4), (5, calc.KryptonButton2), (0, calc.KryptonButton3), (3, calc.KryptonButton3)}
                    calc.KryptonNumericUpDown1.Value = stepTaken.Item1
                    stepTaken.Item2.PerformClick()
                Next
                calc.KryptonButton7.PerformClick()
                Assert.Equal("2 + 3 * 4 - 5 / 3", calc.Label3.Text)
                Assert.Equal("5", calc.Label4.Text)
                ' Reset puts both labels back to "0", shows the first-number button again and
                ' disables Panel1.
                calc.KryptonButton6.PerformClick()
                Assert.Equal({"0", "0"}, {calc.Label3.Text, calc.Label4.Text})
                Assert.True(calc.KryptonButton5.Visible)
                Assert.False(calc.Panel1.Enabled)
            End Sub)
    End Sub
End Class
