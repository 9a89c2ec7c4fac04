Public Class LoadTestTests
    <Fact>
    Public Sub TwoThreadsOfThreeTransactionsCountSix()
        Dim d As Driver = OpenDriver()
        Using dialog As New LoadTest(d)
            dialog.Show()
            dialog.udThreads.Value = 2
            dialog.udTransactions.Value = 3
            dialog.btnGo.PerformClick()
            WaitFor(Function() dialog.txtTransactions.Text <> "" AndAlso Not dialog.btnCancel.Enabled)
            Assert.Equal("6", dialog.txtTransactions.Text)
        End Using
    End Sub
End Class
