Public Class SampleProgram
  Private Shared frm As Driver

  Public Sub New()
  End Sub

  ''' <summary>
  ''' Windows Forms needs a single-threaded apartment for dialogs and the clipboard.
  ''' </summary>
  <STAThread()> _
  Shared Sub Main()
    Try
      'here we invoke Application.Run because Now we need
      'to start the application message pump to allow this
      'form to remain active
      System.Windows.Forms.Application.Run(New Driver)
    Catch theException As Exception
      ' ToString includes the stack trace, not just the message.
      System.Windows.Forms.MessageBox.Show(theException.ToString(), _
                                           "Error")
    End Try
  End Sub

  Shared Sub CheckForm(ByVal form As System.Windows.Forms.Form)

    CheckControls(form)

    System.Windows.Forms.MessageBox.Show("Finished checking form")
  End Sub

  Shared Sub CheckControls(ByVal control As System.Windows.Forms.Control)
    Dim c As System.Windows.Forms.Control

    For Each c In control.Controls
      If c Is Nothing Then
        System.Windows.Forms.MessageBox.Show("null control found")
      Else
        ' Recursion walks the control tree depth-first, so controls nested in panels or group
        ' boxes are checked too.
        CheckControls(c)
      End If
    Next

  End Sub

End Class
