<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above makes tests run one at a time, because tests in this assembly share
''' port 25, port 1433 and the clipboard.
''' </summary>
Public Class StartScreenTests

    <Fact>
    Public Sub BeginTestNeedsASchoolName()
        Using form As New Main
            form.Show()
            Dim schoolName = form.Controls.Find("uxSchoolName", True)(0)
            Dim beginTest = form.Controls.Find("uxBeginTest", True)(0)

            Assert.False(beginTest.Enabled)
            schoolName.Text = "   "
            ' A school name made only of spaces still leaves Begin Test disabled; a real name
            ' enables it.
            Assert.False(beginTest.Enabled)
            schoolName.Text = "Hill Primary"
            Assert.True(beginTest.Enabled)
        End Using
    End Sub

End Class
