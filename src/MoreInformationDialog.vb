''' <summary>
''' Shows caller-supplied text modally: ShowDialog fills the text box before display, the copy
''' button places that text on the clipboard and reveals a confirmation label, and close dismisses
''' the form.
''' </summary>
Public Class MoreInformationDialog

    Private Sub uxClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxClose.Click
        Me.Close()
    End Sub

    Private Sub uxCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxCopyToClipboard.Click

        My.Computer.Clipboard.SetText(uxMoreInfo.Text)
        ' No code here hides this label again once it is shown.
        uxCopyToClipboardSuccessLabel.Visible = True
    End Sub

    Public Overloads Sub ShowDialog(ByVal moreInformation As String, ByVal owner As System.Windows.Forms.IWin32Window)

        'Set the more info text
        uxMoreInfo.Text = moreInformation

        'Show the dialog
        MyBase.ShowDialog(owner)
    End Sub
End Class
