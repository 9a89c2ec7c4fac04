Option Strict On
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Threading

Friend Class LoadTest
	Inherits System.Windows.Forms.Form

#Region "Constructors"

	''' <summary>
	''' Requests are built by the driver from its comboTest selection, so runs need this
	''' constructor.
	''' </summary>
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

		'Add any initialization after the InitializeComponent() call
	End Sub

#End Region

#Region "Member Variables"

	Dim m_numTransactions As Integer
	Dim m_driver As Driver
	Dim m_cancel As Boolean
	Dim m_transLock As New System.Threading.Mutex()
	Dim m_startTime As DateTime
	Dim m_running As Boolean

	Dim m_mainThread As System.Threading.Thread
	' Go reads the controls on the UI thread into these. The run's threads touch no control: they
	' hand their changes to the UI thread through m_ui.
	Dim m_ui As SynchronizationContext
	Dim m_threadCount As Integer
	Dim m_transactionCount As Integer
	Dim m_test As String

#End Region

#Region "Click Event Handlers"

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
		Dim start As System.Threading.ThreadStart

		start = AddressOf MainThread
		m_ui = SynchronizationContext.Current
		m_threadCount = CType(Me.udThreads.Value, Integer)
		m_transactionCount = CType(Me.udTransactions.Value, Integer)
		m_test = m_driver.comboTest.Text
		m_mainThread = New System.Threading.Thread(start)
		m_mainThread.Start()
	End Sub

#End Region

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		If m_running Then
			Dim current As DateTime = DateTime.Now()
			Dim span As TimeSpan = current.Subtract(m_startTime)

			' Whole seconds, e.g. a span of 1 hour 1 minute 30 seconds shows 3690.
			txtElapsed.Text = Math.Floor(span.TotalSeconds).ToString()
			txtTransactions.Text = m_numTransactions.ToString()
		End If

		Timer1.Start()
	End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		m_cancel = True
		m_mainThread.Join()
	End Sub

#Region "Private Methods"

	Private Sub MainThread()
		' Post does not wait for the UI thread, so a Cancel that joins this thread cannot hang.
		m_ui.Post(Sub(state)
				btnDone.Enabled = False
				btnGo.Enabled = False
				btnCancel.Enabled = True
			End Sub, Nothing)

		' Both are reset per run, so a new run counts from zero and a cancel from the last run
		' does not stop it.
		m_numTransactions = 0
		m_cancel = False

		m_startTime = DateTime.Now()
		m_running = True

		' create threads
		Dim threads As New ArrayList()
		Dim i As Integer
		' One worker per udThreads value; zero starts none and the run ends at once.
		For i = 1 To m_threadCount
			Dim start As New System.Threading.ThreadStart(AddressOf RunThread)
			Dim worker As New System.Threading.Thread(start)

			threads.Add(worker)
			worker.Start()
		Next

		' wait for them all to finish
		Dim thread As Thread
		For Each thread In threads
			' All workers are joined before the final tick, so the count shown includes every
			' completed request.
			thread.Join()
		Next

		' final time
		m_ui.Post(Sub(state)
				Timer1_Tick(Me, New System.EventArgs())

				m_running = False
				btnDone.Enabled = True
				btnGo.Enabled = True
				btnCancel.Enabled = False
			End Sub, Nothing)
	End Sub


	Private Sub RunThread()
		Dim trans As Transaction
		Dim resp As Response

		Dim count As Integer
		For count = 1 To m_transactionCount
			' see if we have been told to quit early
			If m_cancel Then
				Exit For
			End If

			trans = m_driver.createRequest(m_test)
			resp = trans.Process()

			' increment number of transactions
			IncTransactions()
		Next
	End Sub

	Private Sub IncTransactions()
		' Workers add concurrently; the mutex keeps each read and write together so no increment
		' is lost.
		m_transLock.WaitOne()
		Try
			m_numTransactions = m_numTransactions + 1
		Finally
			m_transLock.ReleaseMutex()
		End Try
	End Sub

#End Region

End Class
