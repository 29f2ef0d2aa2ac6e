Imports System.ComponentModel

''' <summary>
''' A class for updating the primary form
''' </summary>
Public Class Main
  Private WithEvents _completionTimer As New Timer
  Private WithEvents _progressTimer As New Timer
  Private _result As ConnectionTestResult = Nothing
  Private WithEvents _testingBackgroundWorker As New BackgroundWorker

#Region "Event Handlers"

  ''' <summary>
  ''' Handles all initialisation requirements
  ''' </summary>
  Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    uxProgress.Step = 1
    ' Must stay True, or ReportProgress in DoWork throws InvalidOperationException.
    _testingBackgroundWorker.WorkerReportsProgress = True

    RefreshBeginTestButton()
    uxStartPanel.Visible = True
    uxResultPanel.Visible = False
    uxTestingPanel.Visible = False
    ' Focus does nothing before the form is shown; Select makes the field the active control once
    ' it appears.
    uxSchoolName.Focus()
    uxSchoolName.Select()
  End Sub

  ''' <summary>
  ''' Handles DoWork event
  ''' </summary>
  Private Sub _testingBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _testingBackgroundWorker.DoWork
    ' The names are read on the UI thread in BeginTest and handed in, as controls may not be read
    ' from this worker thread.
    Dim names As String() = DirectCast(e.Argument, String())
    e.Result = AzureConnectionTester.TestConnection(names(0), names(1))
    ' Jumps the bar to full once the test returns. This call needs WorkerReportsProgress to be set
    ' in Load, or it throws.
    _testingBackgroundWorker.ReportProgress(100)
  End Sub

  ''' <summary>
  ''' Handles ProgressChanged event
  ''' </summary>
  Private Sub _testingBackgroundWorker_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles _testingBackgroundWorker.ProgressChanged
    ' The reported 100 matches the bar's default maximum, which is not changed here.
    uxProgress.Value = e.ProgressPercentage
  End Sub

  ''' <summary>
  ''' Handles RunWorkerCompleted event
  ''' </summary>
  Private Sub _testingBackgroundWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles _testingBackgroundWorker.RunWorkerCompleted
    Dim result As ConnectionTestResult = DirectCast(e.Result, ConnectionTestResult)
    ' The result is sent on before it is displayed.
    ResultEmailer.TryEmailResult(result)
    DisplayResult(result)
  End Sub

  ''' <summary>
  ''' Handles timer progress ticks.
  ''' You may only perform GUI updates in this function; i.e. no disk access, locks, etc.
  ''' If a major event has occured (test completes, mouse clicked etc.) call a function in the next layer that will do the appropriate thing
  ''' </summary>
  Private Sub _progressTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _progressTimer.Tick
    ' Stops one step short of the maximum, so the bar never shows full until the worker reports
    ' 100.
    If (uxProgress.Value + 1) >= uxProgress.Maximum Then
      _progressTimer.Stop()
    Else
      uxProgress.PerformStep()
    End If
  End Sub

  ''' <summary>
  ''' Handles user clicks to the begin test control
  ''' </summary>
  Private Sub uxBeginTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxBeginTest.Click
    BeginTest()
  End Sub

  ''' <summary>
  ''' Handles user clicks to the copy to clipboard button
  ''' </summary>
  Private Sub uxCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxCopyToClipboard.Click
    My.Computer.Clipboard.SetText(uxV12Requirements.Text)
    uxCopyToClipboardSuccessLabel.Visible = True
  End Sub

  ''' <summary>
  ''' Handles user clicks to the exit button
  ''' </summary>
  Private Sub uxExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxExit.Click
    Application.Exit()
  End Sub

  ''' <summary>
  ''' Handles when the user presses a key in the local authority field
  ''' </summary>
  Private Sub uxLocalAuthority_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uxLocalAuthority.KeyUp
    If e.KeyCode = Keys.Enter Then
      ' Enter only starts a test when a non-blank school name has enabled the button.
      If uxBeginTest.Enabled Then
        BeginTest()
      End If
    End If
  End Sub

  ''' <summary>
  ''' Handles text changes to the local authority field
  ''' </summary>
  Private Sub uxLocalAuthority_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxLocalAuthority.TextChanged
    RefreshBeginTestButton()
  End Sub

  ''' <summary>
  ''' Handles user clicks to the more information button
  ''' </summary>
  Private Sub uxMoreInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMoreInfo.Click
    ' _result is only set in DisplayResult, so clicks before a test has finished do nothing.
    If _result Is Nothing Then
      Return
    End If

    Dim dialog As New MoreInformationDialog
    ' The button is only made visible for failed results, which this relies on to carry an
    ' Exception.
    dialog.ShowDialog(_result.Exception.Message, Me)
  End Sub

  ''' <summary>
  ''' Handles when the user presses a key in the school name field
  ''' </summary>
  Private Sub uxSchoolName_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uxSchoolName.KeyUp
    If e.KeyCode = Keys.Enter Then
      uxLocalAuthority.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Handles text changes to the school name field
  ''' </summary>
  Private Sub uxSchoolName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxSchoolName.TextChanged
    RefreshBeginTestButton()
  End Sub

#End Region

  ''' <summary>
  ''' Begins the testing process
  ''' </summary>
  Private Sub BeginTest()
    ' All three panels fill the same area, so only one may be visible at a time.
    uxTestingPanel.Visible = True
    uxResultPanel.Visible = False
    uxStartPanel.Visible = False
    ' At one step per 205 ms, the bar reaches 99 of 100 after about 20 seconds (99 × 205 ms).
    _progressTimer.Interval = 205
    _progressTimer.Start()
    _testingBackgroundWorker.RunWorkerAsync(New String() {uxSchoolName.Text, uxLocalAuthority.Text})
  End Sub

  ''' <summary>
  ''' Displays a given test result to the user
  ''' </summary>
  Private Sub DisplayResult(ByVal result As ConnectionTestResult)
    _result = result

    If result.Successful Then
      uxStatus.Text = My.Resources.ConnectionSuccessfulTitle
      uxStatus.ForeColor = Color.Green
      uxStatusImage.Image = My.Resources.CircleTick48
      uxTestResultMoreInfo.Text = My.Resources.ConnectionSuccessfulInfo
      uxTestResultMoreInfo.ForeColor = Color.Green
    Else                              'Test failed, provide all relevant information to the user
      uxStatus.Text = My.Resources.ConnectionUnsuccessfulTitle
      uxStatus.ForeColor = Color.Red
      uxStatusImage.Image = My.Resources.CircleExclamationRed48
      uxTestResultMoreInfo.ForeColor = Color.Red
      uxV12Requirements.Visible = True
      uxCopyToClipboard.Visible = True
      uxMoreInfo.Visible = True
      uxRequirements.Visible = True

      Dim failureMessage As String
      Select Case result.ConnectionError
        Case Enums.ConnectionError.WinSockHostNotFound
          failureMessage = My.Resources.HostNotFoundErrorInfo
        Case Enums.ConnectionError.WinSockConnectionTimedOut
          failureMessage = My.Resources.ConnectionTimedOutErrorInfo
        Case Enums.ConnectionError.WinSockSocketAccessForbidden
          failureMessage = My.Resources.ConnectionSocketForbiddenErrorInfo
        Case Else
          ' Unrecognised errors show the exception message as placeholder {0} of the resource
          ' text.
          failureMessage = String.Format(My.Resources.UnknownErrorInfo, result.Exception.Message)
      End Select

      failureMessage = failureMessage & " " & My.Resources.TryAgainMessage
      uxTestResultMoreInfo.Text = failureMessage
    End If

    uxResultPanel.Visible = True
    uxTestingPanel.Visible = False
    uxStartPanel.Visible = False
    uxExit.Focus()
  End Sub

  ''' <summary>
  ''' Checks that the begin test button should be available
  ''' </summary>
  Private Sub RefreshBeginTestButton()
    ' Trim makes a whitespace-only name count as empty. The local authority is optional and is not
    ' checked.
    If String.IsNullOrEmpty(uxSchoolName.Text.Trim) Then
      uxBeginTest.Enabled = False
      uxSchoolAuthorityRequiredText.Visible = True
    Else
      uxSchoolAuthorityRequiredText.Visible = False
      uxBeginTest.Enabled = True
    End If
  End Sub


End Class
