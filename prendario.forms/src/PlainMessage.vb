''' <summary>
''' Shows a text in frmPlainMessage with its OK button and waits for the user.
''' </summary>
Public Class PlainMessage
    Public Enum PlainMessageType
        Asterisk
    End Enum

    Public Shared Function show(ByVal text As String, ByVal tipo As PlainMessageType, ByVal owner As IWin32Window) As frmPlainMessage.MessageResult
        Using frm As New frmPlainMessage
            frm.txtValue.Text = text
            frm.ButtonOK.Visible = True
            frm.ShowDialog(owner)
            Return frm.Result
        End Using
    End Function
End Class
