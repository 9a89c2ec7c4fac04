Imports System.Threading
Imports Dorvelio

Friend Class Settings
    Public MerchantID As String
    Public CreditCardNumber As String
    Public BIN As String
    Public Amount As String
    Public ExpDate As String
    Public AVSName As String
    Public AVSAddress1 As String
    Public AVSCity As String
    Public AVSState As String
    Public AVSZip As String
End Class

Friend Class LoadTest

    Public Sub New(ByVal driver As Driver)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        m_driver = driver
        m_running = False
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private m_numTransactions As Integer
    Private m_driver As Driver
    Private m_cancel As Boolean
    Private m_transLock As New Mutex
    Private m_startTime As Date
    Private m_running As Boolean
    Private m_mainThread As Thread
    ' Go reads the controls on the UI thread into these. The run's threads touch no control: they
    ' hand their changes to the UI thread through m_ui.
    Private m_ui As SynchronizationContext
    Private m_threadCount As Integer
    Private m_transactionCount As Integer
    Private m_test As String

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim ts As New ThreadStart(AddressOf MainThread)
        m_ui = SynchronizationContext.Current
        m_threadCount = Convert.ToInt32(udThreads.Value)
        m_transactionCount = Convert.ToInt32(udTransactions.Value)
        m_test = m_driver.comboTest.Text
        m_mainThread = New Thread(ts)
        m_mainThread.Start()
    End Sub

    Private Sub MainThread()
        ' Post does not wait for the UI thread, so a Cancel that joins this thread cannot hang.
        m_ui.Post(Sub(state)
                      btnDone.Enabled = False
                      btnGo.Enabled = False
                      btnCancel.Enabled = True
                  End Sub, Nothing)
        ' Reset for each run, so a second Go counts from zero.
        m_numTransactions = 0
        m_cancel = False
        m_startTime = Date.Now()
        m_running = True

        Dim i As Integer
        Dim t As Thread
        Dim arr As New ArrayList
        For i = 1 To m_threadCount
            Dim ts As New ThreadStart(AddressOf RunThread)
            Dim worker As New Thread(ts)
            arr.Add(worker)
            worker.Start()
        Next

        For Each t In arr
            t.Join()
        Next

        ' Every worker has been joined by now, so this last refresh shows the final count and
        ' time.
        m_ui.Post(Sub(state)
                      Timer1_Tick(Me, New System.EventArgs)

                      m_running = False
                      btnDone.Enabled = True
                      btnGo.Enabled = True
                      btnCancel.Enabled = False
                  End Sub, Nothing)
    End Sub

    Private Sub RunThread()
        Dim i As Integer
        For i = 1 To m_transactionCount
            ' Cancel is checked only before each transaction, so a request already inside Process
            ' finishes before the worker stops.
            If m_cancel Then
                Exit For
            End If
            Dim trans As Transaction = m_driver.createRequest(m_test)
            Dim resp As Response = trans.Process
            IncTransactions()
        Next
    End Sub

    ''' <summary>
    ''' Workers call this at the same time, and the mutex keeps their increments from being lost.
    ''' The release sits in Finally so a failure cannot leave other workers waiting.
    ''' </summary>
    Private Sub IncTransactions()
        m_transLock.WaitOne()
        Try
            m_numTransactions += 1
        Finally
            m_transLock.ReleaseMutex()
        End Try
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If m_running Then
            Dim ts As TimeSpan = Date.Now.Subtract(m_startTime)
            ' Whole seconds of the run, so 1 hour 2 minutes 7 seconds shows 3727.
            txtElapsed.Text = Math.Floor(ts.TotalSeconds).ToString
            txtTransactions.Text = m_numTransactions.ToString
        End If

        Timer1.Start()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        m_cancel = True
        ' Returns only after every worker has stopped.
        m_mainThread.Join()
    End Sub
End Class
