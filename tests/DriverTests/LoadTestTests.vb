''' <summary>
''' Runs the LoadTest dialog over the main window and uses WaitFor to pump messages until the run
''' ends. The end shows as a count in txtTransactions with Cancel disabled again.
''' </summary>
Public Class LoadTestTests
    <Fact>
    Public Sub TwoThreadsOfThreeTransactionsCountSix()
        Dim d As Driver = OpenDriver()
        Using dialog As New LoadTest(d)
            dialog.Show()
            dialog.udThreads.Value = 2
            dialog.udTransactions.Value = 3
            dialog.btnGo.PerformClick()
            ' Two threads sending three transactions each give a count of 6.
            WaitFor(Function() dialog.txtTransactions.Text <> "" AndAlso Not dialog.btnCancel.Enabled)
            Assert.Equal("6", dialog.txtTransactions.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ARunAndItsCancelLeaveTheControlsToTheWindowsThread()
        ' With this on, touching a control from a thread other than the one that made it throws.
        ' The run must therefore report back through the window's thread. Finally turns the check
        ' off again because the setting is shared by every test.
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            Dim d As Driver = OpenDriver()
            Using dialog As New LoadTest(d)
                dialog.Show()
                ' 100 threads of 100 transactions make the run long enough to be cancelled.
                dialog.udThreads.Value = 100
                dialog.udTransactions.Value = 100
                dialog.btnGo.PerformClick()
                ' A fast run may end before Cancel can be pressed; then the click does nothing.
                WaitFor(Function() dialog.btnCancel.Enabled OrElse dialog.txtTransactions.Text <> "")
                dialog.btnCancel.PerformClick()
                WaitFor(Function() dialog.btnGo.Enabled AndAlso dialog.txtTransactions.Text <> "")
                Assert.True(dialog.btnGo.Enabled)
                Assert.False(dialog.btnCancel.Enabled)
                Assert.NotEqual("", dialog.txtTransactions.Text)
            End Using
        Finally
            Control.CheckForIllegalCrossThreadCalls = False
        End Try
    End Sub
End Class
