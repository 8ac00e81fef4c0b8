''' <summary>
''' A user control pairing a title label with a text box where a quantity is typed, and multiplying
''' that quantity by a stored denomination to give a total. The appearance properties pass straight
''' through to the label and text box, while denominacion and readOnlyText also keep their own
''' fields. Every text edit is re-raised as tText_Changed so a host can recompute totals by reading
''' result.
''' </summary>
Public Class btnDenominacion
    Private _denominacion As Double
    Private _readonly As Boolean
    Public Event tText_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Property Title() As String
        Get
            Title = Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
        End Set
    End Property
    Public Property TitleFontColor() As System.Drawing.Color
        Get
            TitleFontColor = Label1.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Label1.ForeColor = value
        End Set
    End Property
    Public Property textBackGround() As System.Drawing.Color
        Get
            textBackGround = TextBox1.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            TextBox1.BackColor = value
        End Set
    End Property
    Public Property textForeColor() As System.Drawing.Color
        Get
            textForeColor = TextBox1.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            TextBox1.ForeColor = value
        End Set
    End Property
    Public Property Value() As String
        Get
            Value = TextBox1.Text
        End Get
        Set(ByVal value As String)
            TextBox1.Text = value
        End Set
    End Property
    Public Property denominacion() As Double
        Get
            Return _denominacion
        End Get
        Set(ByVal value As Double)
            _denominacion = value
        End Set
    End Property
    Public ReadOnly Property result() As Double
        Get
            ' Val reads only the leading numeric part of the text, with "." as the decimal mark,
            ' so "3" with denomination 50 gives 150, "12abc" gives 600 and empty or "abc" gives 0.
            Return Val(Value) * denominacion
        End Get
    End Property
    Public Property readOnlyText() As Boolean
        Get
            Return _readonly
        End Get
        Set(ByVal value As Boolean)
            _readonly = value
            ' The getter returns the field, not TextBox1.ReadOnly.
            TextBox1.ReadOnly = value
        End Set
    End Property
    Public Property FontType() As System.Drawing.Font
        Get
            Return TextBox1.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            ' One font is set on both children, but the getter returns only the text box's font.
            TextBox1.Font = value
            Label1.Font = value
        End Set
    End Property
    Private Sub btnDenominacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Private Sub btnDenominacion_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' This keeps the text box's right edge 10 pixels inside the control, so a width of 200
        ' with Left at 60 gives 130.
        TextBox1.Width = Me.Width - TextBox1.Left - 10
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The sender passed on is TextBox1, not this control.
        RaiseEvent tText_Changed(sender, e)
    End Sub
End Class
