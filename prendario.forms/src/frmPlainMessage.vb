''' <summary>
''' A message form that records which button closed it: each click handler stores a choice in a
''' field and closes the form, and callers read Result or ComboResult afterwards. The combo list is
''' filled through ComboAddItem before the user picks an item.
''' </summary>
Public Class frmPlainMessage

    Public Enum MessageResult
        Yes
        No
        OK
    End Enum

    Private Sub frmPlainMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BtnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYes.Click
        _result = MessageResult.Yes
        Me.Close()
    End Sub
    ''' <summary>
    ''' Holds Yes, the enum's zero value, if the form closes without a button click, such as through
    ''' the window's close box.
    ''' </summary>
    Private _result As MessageResult
    Public ReadOnly Property Result() As MessageResult
        Get
            Return _result
        End Get
    End Property

    ''' <summary>
    ''' Stays 0 unless btnCombo is clicked, so 0 can also mean no combo choice was made.
    ''' </summary>
    Private _ComboResult As Integer
    Public ReadOnly Property ComboResult() As Integer
        Get
            Return _ComboResult
        End Get
    End Property
    Private Sub btnNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNO.Click
        _result = MessageResult.No
        Me.Close()
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        _result = MessageResult.OK
        Me.Close()
    End Sub

    Private Sub btnCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCombo.Click
        ' Takes -1 when no item is selected. Result is left unchanged here.
        _ComboResult = ComboSelect.SelectedIndex
        Me.Close()
    End Sub
    Public Sub ComboAddItem(ByVal value As String)
        ComboSelect.Items.Add(value)
    End Sub
End Class
