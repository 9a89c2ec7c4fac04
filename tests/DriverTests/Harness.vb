<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's main window as SampleProgram.Main does and works it as a user would. Each
''' test starts from an empty settings store (test.runsettings gives the tests a HOME of their
''' own) and a new Settings dialog. Driver is never closed: its Closed handler ends the process.
''' </summary>
Friend Module Harness
    Private m_driver As Driver

    Function OpenDriver() As Driver
        Try
            DeleteSetting("Dorvelio SDK")
        Catch ex As ArgumentException
            ' Nothing is stored yet.
        End Try
        Return StartDriver()
    End Function

    ''' <summary>
    ''' A new Settings dialog and main window over the settings as they are stored now.
    ''' </summary>
    Function StartDriver() As Driver
        If m_driver IsNot Nothing Then m_driver.Dispose()
        frmSettings.DefInstance.Dispose()
        m_driver = New Driver
        m_driver.Show()
        Return m_driver
    End Function

    ''' <summary>
    ''' Picks the entry in the Test list and presses Go.
    ''' </summary>
    Sub Go(ByVal d As Driver, ByVal entry As String)
        d.comboTest.SelectedItem = entry
        Assert.Equal(entry, d.comboTest.Text)
        d.btnGo.PerformClick()
    End Sub

    ''' <summary>
    ''' Presses Settings, runs action in the open dialog, and closes the dialog as its title bar
    ''' would if action left it open. What action throws is thrown here.
    ''' </summary>
    Sub InSettings(ByVal d As Driver, ByVal action As Action(Of frmSettings))
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        d.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    Assert.True(frmSettings.DefInstance.Visible)
                    action(frmSettings.DefInstance)
                Catch ex As Exception
                    failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                End Try
                If frmSettings.DefInstance.Visible Then frmSettings.DefInstance.Close()
            End Sub))
        d.cmdSettings.PerformClick()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Pumps the window messages until condition holds, for ten seconds at most.
    ''' </summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module
