Imports System.Resources
Imports netDumbster.smtp
Imports QuanoRio.Primary.Stubs

''' <summary>
''' Tests the whole form: each test builds its own Main form through RunTest and disposes of it, so
''' no screen state passes from one test to the next.
''' </summary>
Public Class ConnectionTestTests

    ''' <summary>
    ''' The strings are read from the resource set in Main's assembly, so the assertions compare the
    ''' form's text with the exact resource text.
    ''' </summary>
    Private Shared ReadOnly Resources As New ResourceManager("QuanoRio.Primary.Resources", GetType(Main).Assembly)

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' The search looks through nested controls too and takes the first match; a name that is
        ' not found throws IndexOutOfRangeException.
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Types a school and a local authority, clicks Begin Test and lets the form run until the
    ''' result shows.
    ''' </summary>
    Private Shared Function RunTest() As Main
        ' Each test starts as the program does, with no failed connection remembered in the pool.
        Data.SqlClient.SqlConnection.ClearAllPools()
        Dim form As New Main
        form.Show()
        Find(form, "uxSchoolName").Text = "Hill Primary"
        Find(form, "uxLocalAuthority").Text = "Northshire"
        DirectCast(Find(form, "uxBeginTest"), Button).PerformClick()
        ' PerformClick has already returned, so the testing panel must show while the connection
        ' test is still running, before any result appears.
        Assert.True(Find(form, "uxTestingPanel").Visible)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(60)
        ' DoEvents lets the form's pending messages and handlers run on this thread, and Sleep(10)
        ' keeps the loop from spinning; after 60 seconds the form is returned as it is, and the
        ' assertions that follow fail.
        Do Until Find(form, "uxResultPanel").Visible OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return form
    End Function

    <Fact>
    Public Sub ReachingTheServerShowsSuccessAndSendsTheResult()
        Dim server As New SqlServerStandIn
        server.Start()
        Try
            ' netDumbster takes port 25 to catch the result mail; Using disposes of the server and
            ' the form even when an assertion throws.
            Using smtp = SimpleSmtpServer.Start(25), form = RunTest()
                Assert.Equal(Resources.GetString("ConnectionSuccessfulTitle"), Find(form, "uxStatus").Text)
                Assert.Equal(Resources.GetString("ConnectionSuccessfulInfo"), Find(form, "uxTestResultMoreInfo").Text)
                Assert.Equal(100, DirectCast(Find(form, "uxProgress"), ProgressBar).Value)
                ' Exactly one mail must arrive: one send per test run.
                Assert.Equal(1, smtp.ReceivedEmailCount)
                Assert.Contains("Hill Primary", smtp.ReceivedEmail(0).MessageParts(0).BodyData)
            End Using
        Finally
            ' Stopping in Finally frees port 1433 even when an assertion fails, so later tests
            ' that expect no server are not disturbed.
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub FailingToReachTheServerShowsTheErrorAndTheRequirements()
        Using form = RunTest()
            Assert.Equal(Resources.GetString("ConnectionUnsuccessfulTitle"), Find(form, "uxStatus").Text)
            Dim info As String = Find(form, "uxTestResultMoreInfo").Text
            ' Removing the {0} placeholder makes a prefix check only when {0} ends the resource
            ' string, so the detail text filled in for it follows this prefix.
            Assert.StartsWith(Resources.GetString("UnknownErrorInfo").Replace("{0}", ""), info)
            ' The try-again text is appended after exactly one space.
            Assert.EndsWith(" " & Resources.GetString("TryAgainMessage"), info)
            Assert.True(Find(form, "uxV12Requirements").Visible)
            Assert.True(Find(form, "uxCopyToClipboard").Visible)
            Assert.True(Find(form, "uxMoreInfo").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ResultScreenCopiesTheRequirementsAndShowsMoreInformation()
        Using form = RunTest()
            DirectCast(Find(form, "uxCopyToClipboard"), Button).PerformClick()
            Assert.Equal(Find(form, "uxV12Requirements").Text, Clipboard.GetText())
            Assert.True(Find(form, "uxCopyToClipboardSuccessLabel").Visible)

            ' The dialog is modal: a timer ticks inside its message loop and drives it.
            Dim shown As String = Nothing
            Dim copied As String = Nothing
            ' The first tick that finds the dialog stops the timer, so the clicks run only once;
            ' ticks before the dialog opens return without doing anything.
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As MoreInformationDialog = Application.OpenForms.OfType(Of MoreInformationDialog).FirstOrDefault()
                    If dialog Is Nothing Then
                        Return
                    End If
                    timer.Stop()
                    shown = Find(dialog, "uxMoreInfo").Text
                    DirectCast(Find(dialog, "uxCopyToClipboard"), Button).PerformClick()
                    copied = Clipboard.GetText()
                    DirectCast(Find(dialog, "uxClose"), Button).PerformClick()
                End Sub
            timer.Start()
            ' This click returns only after the modal dialog closes, so shown and copied are
            ' already set by the timer handler when the asserts run.
            DirectCast(Find(form, "uxMoreInfo"), Button).PerformClick()

            Assert.False(String.IsNullOrEmpty(shown))
            ' The dialog's text must appear inside the result screen's information text.
            Assert.Contains(shown, Find(form, "uxTestResultMoreInfo").Text)
            Assert.Equal(shown, copied)
            ' Clicking Close must remove the dialog from OpenForms, not only hide it.
            Assert.Empty(Application.OpenForms.OfType(Of MoreInformationDialog))
        End Using
    End Sub

End Class
