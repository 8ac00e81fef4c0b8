<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVentanaDePago
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.txtTitulo = New System.Windows.Forms.Label
        Me.txt1 = New prendario.forms.btnDenominacion
        Me.txt2 = New prendario.forms.btnDenominacion
        Me.txt3 = New prendario.forms.btnDenominacion
        Me.txt4 = New prendario.forms.btnDenominacion
        Me.txt5 = New prendario.forms.btnDenominacion
        Me.txt6 = New prendario.forms.btnDenominacion
        Me.txt7 = New prendario.forms.btnDenominacion
        Me.txt8 = New prendario.forms.btnDenominacion
        Me.txt9 = New prendario.forms.btnDenominacion
        Me.txt10 = New prendario.forms.btnDenominacion
        Me.txt11 = New prendario.forms.btnDenominacion
        Me.txt12 = New prendario.forms.btnDenominacion
        Me.txt13 = New prendario.forms.btnDenominacion
        Me.txt14 = New prendario.forms.btnDenominacion
        Me.txtPagar = New prendario.forms.btnDenominacion
        Me.txtPago = New prendario.forms.btnDenominacion
        Me.txtCambio = New prendario.forms.btnDenominacion
        Me.Button1 = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.Controls.Add(Me.txtTitulo)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt1)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt2)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt3)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt4)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt5)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt6)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt7)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt8)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt9)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt10)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt11)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt12)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt13)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt14)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtPagar)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtPago)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtCambio)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(10, 10)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(892, 497)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'txtTitulo
        '
        Me.txtTitulo.BackColor = System.Drawing.Color.LimeGreen
        Me.txtTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitulo.ForeColor = System.Drawing.Color.White
        Me.txtTitulo.Location = New System.Drawing.Point(3, 0)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(250, 33)
        Me.txtTitulo.TabIndex = 17
        Me.txtTitulo.Text = "Registro de Pago"
        Me.txtTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt1
        '
        Me.txt1.denominacion = 1000.0#
        Me.txt1.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(3, 36)
        Me.txt1.Name = "txt1"
        Me.txt1.Padding = New System.Windows.Forms.Padding(10)
        Me.txt1.readOnlyText = False
        Me.txt1.Size = New System.Drawing.Size(250, 37)
        Me.txt1.TabIndex = 0
        Me.txt1.textBackGround = System.Drawing.SystemColors.Window
        Me.txt1.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt1.TitleFontColor = System.Drawing.Color.White
        Me.txt1.Title = "$1,000.00"
        Me.txt1.Value = "0"
        '
        'txt2
        '
        Me.txt2.denominacion = 500.0#
        Me.txt2.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(3, 79)
        Me.txt2.Name = "txt2"
        Me.txt2.Padding = New System.Windows.Forms.Padding(10)
        Me.txt2.readOnlyText = False
        Me.txt2.Size = New System.Drawing.Size(250, 37)
        Me.txt2.TabIndex = 1
        Me.txt2.textBackGround = System.Drawing.SystemColors.Window
        Me.txt2.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.TitleFontColor = System.Drawing.Color.White
        Me.txt2.Title = "$500.00"
        Me.txt2.Value = "0"
        '
        'txt3
        '
        Me.txt3.denominacion = 200.0#
        Me.txt3.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(3, 122)
        Me.txt3.Name = "txt3"
        Me.txt3.Padding = New System.Windows.Forms.Padding(10)
        Me.txt3.readOnlyText = False
        Me.txt3.Size = New System.Drawing.Size(250, 37)
        Me.txt3.TabIndex = 2
        Me.txt3.textBackGround = System.Drawing.SystemColors.Window
        Me.txt3.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt3.TitleFontColor = System.Drawing.Color.White
        Me.txt3.Title = "$200.00"
        Me.txt3.Value = "0"
        '
        'txt4
        '
        Me.txt4.denominacion = 100.0#
        Me.txt4.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(3, 165)
        Me.txt4.Name = "txt4"
        Me.txt4.Padding = New System.Windows.Forms.Padding(10)
        Me.txt4.readOnlyText = False
        Me.txt4.Size = New System.Drawing.Size(250, 37)
        Me.txt4.TabIndex = 3
        Me.txt4.textBackGround = System.Drawing.SystemColors.Window
        Me.txt4.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt4.TitleFontColor = System.Drawing.Color.White
        Me.txt4.Title = "$100.00"
        Me.txt4.Value = "0"
        '
        'txt5
        '
        Me.txt5.denominacion = 50.0#
        Me.txt5.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(3, 208)
        Me.txt5.Name = "txt5"
        Me.txt5.Padding = New System.Windows.Forms.Padding(10)
        Me.txt5.readOnlyText = False
        Me.txt5.Size = New System.Drawing.Size(250, 37)
        Me.txt5.TabIndex = 4
        Me.txt5.textBackGround = System.Drawing.SystemColors.Window
        Me.txt5.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt5.TitleFontColor = System.Drawing.Color.White
        Me.txt5.Title = "$50.00"
        Me.txt5.Value = "0"
        '
        'txt6
        '
        Me.txt6.denominacion = 20.0#
        Me.txt6.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(3, 251)
        Me.txt6.Name = "txt6"
        Me.txt6.Padding = New System.Windows.Forms.Padding(10)
        Me.txt6.readOnlyText = False
        Me.txt6.Size = New System.Drawing.Size(250, 37)
        Me.txt6.TabIndex = 5
        Me.txt6.textBackGround = System.Drawing.SystemColors.Window
        Me.txt6.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.TitleFontColor = System.Drawing.Color.White
        Me.txt6.Title = "$20.00"
        Me.txt6.Value = "0"
        '
        'txt7
        '
        Me.txt7.denominacion = 10.0#
        Me.txt7.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(3, 294)
        Me.txt7.Name = "txt7"
        Me.txt7.Padding = New System.Windows.Forms.Padding(10)
        Me.txt7.readOnlyText = False
        Me.txt7.Size = New System.Drawing.Size(250, 37)
        Me.txt7.TabIndex = 6
        Me.txt7.textBackGround = System.Drawing.SystemColors.Window
        Me.txt7.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt7.TitleFontColor = System.Drawing.Color.White
        Me.txt7.Title = "$10.00"
        Me.txt7.Value = "0"
        '
        'txt8
        '
        Me.txt8.denominacion = 5.0#
        Me.txt8.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(3, 337)
        Me.txt8.Name = "txt8"
        Me.txt8.Padding = New System.Windows.Forms.Padding(10)
        Me.txt8.readOnlyText = False
        Me.txt8.Size = New System.Drawing.Size(250, 37)
        Me.txt8.TabIndex = 7
        Me.txt8.textBackGround = System.Drawing.SystemColors.Window
        Me.txt8.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt8.TitleFontColor = System.Drawing.Color.White
        Me.txt8.Title = "$5.00"
        Me.txt8.Value = "0"
        '
        'txt9
        '
        Me.txt9.denominacion = 2.0#
        Me.txt9.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(3, 380)
        Me.txt9.Name = "txt9"
        Me.txt9.Padding = New System.Windows.Forms.Padding(10)
        Me.txt9.readOnlyText = False
        Me.txt9.Size = New System.Drawing.Size(250, 37)
        Me.txt9.TabIndex = 8
        Me.txt9.textBackGround = System.Drawing.SystemColors.Window
        Me.txt9.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt9.TitleFontColor = System.Drawing.Color.White
        Me.txt9.Title = "$2.00"
        Me.txt9.Value = "0"
        '
        'txt10
        '
        Me.txt10.denominacion = 1.0#
        Me.txt10.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(3, 423)
        Me.txt10.Name = "txt10"
        Me.txt10.Padding = New System.Windows.Forms.Padding(10)
        Me.txt10.readOnlyText = False
        Me.txt10.Size = New System.Drawing.Size(250, 37)
        Me.txt10.TabIndex = 9
        Me.txt10.textBackGround = System.Drawing.SystemColors.Window
        Me.txt10.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt10.TitleFontColor = System.Drawing.Color.White
        Me.txt10.Title = "$1.00"
        Me.txt10.Value = "0"
        '
        'txt11
        '
        Me.txt11.denominacion = 0.5
        Me.txt11.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11.Location = New System.Drawing.Point(259, 3)
        Me.txt11.Name = "txt11"
        Me.txt11.Padding = New System.Windows.Forms.Padding(10)
        Me.txt11.readOnlyText = False
        Me.txt11.Size = New System.Drawing.Size(250, 37)
        Me.txt11.TabIndex = 10
        Me.txt11.textBackGround = System.Drawing.SystemColors.Window
        Me.txt11.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt11.TitleFontColor = System.Drawing.Color.White
        Me.txt11.Title = "$0.50"
        Me.txt11.Value = "0"
        '
        'txt12
        '
        Me.txt12.denominacion = 0.2
        Me.txt12.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12.Location = New System.Drawing.Point(259, 46)
        Me.txt12.Name = "txt12"
        Me.txt12.Padding = New System.Windows.Forms.Padding(10)
        Me.txt12.readOnlyText = False
        Me.txt12.Size = New System.Drawing.Size(250, 37)
        Me.txt12.TabIndex = 11
        Me.txt12.textBackGround = System.Drawing.SystemColors.Window
        Me.txt12.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt12.TitleFontColor = System.Drawing.Color.White
        Me.txt12.Title = "$0.20"
        Me.txt12.Value = "0"
        '
        'txt13
        '
        Me.txt13.denominacion = 0.1
        Me.txt13.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.Location = New System.Drawing.Point(259, 89)
        Me.txt13.Name = "txt13"
        Me.txt13.Padding = New System.Windows.Forms.Padding(10)
        Me.txt13.readOnlyText = False
        Me.txt13.Size = New System.Drawing.Size(250, 37)
        Me.txt13.TabIndex = 12
        Me.txt13.textBackGround = System.Drawing.SystemColors.Window
        Me.txt13.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt13.TitleFontColor = System.Drawing.Color.White
        Me.txt13.Title = "$0.10"
        Me.txt13.Value = "0"
        '
        'txt14
        '
        Me.txt14.denominacion = 0.05
        Me.txt14.FontType = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.Location = New System.Drawing.Point(259, 132)
        Me.txt14.Name = "txt14"
        Me.txt14.Padding = New System.Windows.Forms.Padding(10)
        Me.txt14.readOnlyText = False
        Me.txt14.Size = New System.Drawing.Size(250, 37)
        Me.txt14.TabIndex = 13
        Me.txt14.textBackGround = System.Drawing.SystemColors.Window
        Me.txt14.textForeColor = System.Drawing.SystemColors.WindowText
        Me.txt14.TitleFontColor = System.Drawing.Color.White
        Me.txt14.Title = "$0.05"
        Me.txt14.Value = "0"
        '
        'txtPagar
        '
        Me.txtPagar.BackColor = System.Drawing.Color.LimeGreen
        Me.txtPagar.denominacion = 1.0#
        Me.txtPagar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPagar.FontType = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPagar.Location = New System.Drawing.Point(259, 175)
        Me.txtPagar.Name = "txtPagar"
        Me.txtPagar.Padding = New System.Windows.Forms.Padding(10)
        Me.txtPagar.readOnlyText = True
        Me.txtPagar.Size = New System.Drawing.Size(250, 46)
        Me.txtPagar.TabIndex = 14
        Me.txtPagar.textBackGround = System.Drawing.Color.LimeGreen
        Me.txtPagar.textForeColor = System.Drawing.Color.White
        Me.txtPagar.TitleFontColor = System.Drawing.Color.White
        Me.txtPagar.Title = "A Pagar:"
        Me.txtPagar.Value = "0"
        '
        'txtPago
        '
        Me.txtPago.BackColor = System.Drawing.Color.Green
        Me.txtPago.denominacion = 1.0#
        Me.txtPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPago.FontType = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPago.Location = New System.Drawing.Point(259, 227)
        Me.txtPago.Name = "txtPago"
        Me.txtPago.Padding = New System.Windows.Forms.Padding(10)
        Me.txtPago.readOnlyText = True
        Me.txtPago.Size = New System.Drawing.Size(250, 46)
        Me.txtPago.TabIndex = 15
        Me.txtPago.textBackGround = System.Drawing.Color.Green
        Me.txtPago.textForeColor = System.Drawing.Color.White
        Me.txtPago.TitleFontColor = System.Drawing.Color.White
        Me.txtPago.Title = "Su Pago:"
        Me.txtPago.Value = "0"
        '
        'txtCambio
        '
        Me.txtCambio.BackColor = System.Drawing.Color.LimeGreen
        Me.txtCambio.denominacion = 1.0#
        Me.txtCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCambio.FontType = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCambio.Location = New System.Drawing.Point(259, 279)
        Me.txtCambio.Name = "txtCambio"
        Me.txtCambio.Padding = New System.Windows.Forms.Padding(10)
        Me.txtCambio.readOnlyText = True
        Me.txtCambio.Size = New System.Drawing.Size(250, 46)
        Me.txtCambio.TabIndex = 16
        Me.txtCambio.textBackGround = System.Drawing.Color.LimeGreen
        Me.txtCambio.textForeColor = System.Drawing.Color.White
        Me.txtCambio.TitleFontColor = System.Drawing.Color.White
        Me.txtCambio.Title = "Cambio:"
        Me.txtCambio.Value = "0"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(259, 331)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(250, 43)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "ACEPTAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmVentanaDePago
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(912, 517)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "frmVentanaDePago"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.Text = "frmVentanaDePago"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt1 As prendario.forms.btnDenominacion
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txt2 As prendario.forms.btnDenominacion
    Friend WithEvents txt3 As prendario.forms.btnDenominacion
    Friend WithEvents txt4 As prendario.forms.btnDenominacion
    Friend WithEvents txt5 As prendario.forms.btnDenominacion
    Friend WithEvents txt6 As prendario.forms.btnDenominacion
    Friend WithEvents txt7 As prendario.forms.btnDenominacion
    Friend WithEvents txt8 As prendario.forms.btnDenominacion
    Friend WithEvents txt9 As prendario.forms.btnDenominacion
    Friend WithEvents txt10 As prendario.forms.btnDenominacion
    Friend WithEvents txt11 As prendario.forms.btnDenominacion
    Friend WithEvents txt12 As prendario.forms.btnDenominacion
    Friend WithEvents txt13 As prendario.forms.btnDenominacion
    Friend WithEvents txt14 As prendario.forms.btnDenominacion
    Friend WithEvents txtPagar As prendario.forms.btnDenominacion
    Friend WithEvents txtPago As prendario.forms.btnDenominacion
    Friend WithEvents txtCambio As prendario.forms.btnDenominacion
    Friend WithEvents txtTitulo As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
