Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' The application framework calls this at startup, making frmPagoTanda the first form
            ' shown.
            Me.MainForm = Global.prendario.forms.frmPagoTanda
        End Sub
    End Class
End Namespace
