<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPagoTanda
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.b1 = New System.Windows.Forms.Button()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.s1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.v1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.s2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.v2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.b2 = New System.Windows.Forms.Button()
        Me.p3 = New System.Windows.Forms.Panel()
        Me.s3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.v3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.b3 = New System.Windows.Forms.Button()
        Me.p4 = New System.Windows.Forms.Panel()
        Me.s4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.v4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.b4 = New System.Windows.Forms.Button()
        Me.p5 = New System.Windows.Forms.Panel()
        Me.s5 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.v5 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.b5 = New System.Windows.Forms.Button()
        Me.p6 = New System.Windows.Forms.Panel()
        Me.s6 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.v6 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.b6 = New System.Windows.Forms.Button()
        Me.p7 = New System.Windows.Forms.Panel()
        Me.s7 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.v7 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.b7 = New System.Windows.Forms.Button()
        Me.p8 = New System.Windows.Forms.Panel()
        Me.s8 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.v8 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.b8 = New System.Windows.Forms.Button()
        Me.p9 = New System.Windows.Forms.Panel()
        Me.s9 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.v9 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.b9 = New System.Windows.Forms.Button()
        Me.p10 = New System.Windows.Forms.Panel()
        Me.s10 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.v10 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.b10 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtNombre = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNumero = New System.Windows.Forms.Label()
        Me.BtnEntrega = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Entrega = New System.Windows.Forms.Label()
        Me.p1.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.p3.SuspendLayout()
        Me.p4.SuspendLayout()
        Me.p5.SuspendLayout()
        Me.p6.SuspendLayout()
        Me.p7.SuspendLayout()
        Me.p8.SuspendLayout()
        Me.p9.SuspendLayout()
        Me.p10.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'b1
        '
        Me.b1.Location = New System.Drawing.Point(14, 101)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(103, 40)
        Me.b1.TabIndex = 0
        Me.b1.Tag = "1"
        Me.b1.Text = "PAGAR"
        Me.b1.UseVisualStyleBackColor = True
        '
        'p1
        '
        Me.p1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p1.Controls.Add(Me.s1)
        Me.p1.Controls.Add(Me.Label5)
        Me.p1.Controls.Add(Me.v1)
        Me.p1.Controls.Add(Me.Label2)
        Me.p1.Controls.Add(Me.Label1)
        Me.p1.Controls.Add(Me.b1)
        Me.p1.Enabled = False
        Me.p1.Location = New System.Drawing.Point(23, 15)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(159, 156)
        Me.p1.TabIndex = 1
        '
        's1
        '
        Me.s1.AutoSize = True
        Me.s1.Location = New System.Drawing.Point(85, 63)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(52, 13)
        Me.s1.TabIndex = 5
        Me.s1.Text = "PAGADO"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Estatus:"
        '
        'v1
        '
        Me.v1.AutoSize = True
        Me.v1.Location = New System.Drawing.Point(85, 39)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(61, 13)
        Me.v1.TabIndex = 3
        Me.v1.Text = "2000-12-12"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Vencimiento:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 31)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1"
        '
        'p2
        '
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p2.Controls.Add(Me.s2)
        Me.p2.Controls.Add(Me.Label7)
        Me.p2.Controls.Add(Me.v2)
        Me.p2.Controls.Add(Me.Label9)
        Me.p2.Controls.Add(Me.Label10)
        Me.p2.Controls.Add(Me.b2)
        Me.p2.Location = New System.Drawing.Point(188, 15)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(159, 156)
        Me.p2.TabIndex = 2
        '
        's2
        '
        Me.s2.AutoSize = True
        Me.s2.Location = New System.Drawing.Point(85, 63)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(52, 13)
        Me.s2.TabIndex = 5
        Me.s2.Text = "PAGADO"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Estatus:"
        '
        'v2
        '
        Me.v2.AutoSize = True
        Me.v2.Location = New System.Drawing.Point(85, 39)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(61, 13)
        Me.v2.TabIndex = 3
        Me.v2.Text = "2000-12-12"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Vencimiento:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 31)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "2"
        '
        'b2
        '
        Me.b2.Location = New System.Drawing.Point(14, 101)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(103, 40)
        Me.b2.TabIndex = 0
        Me.b2.Tag = "2"
        Me.b2.Text = "PAGAR"
        Me.b2.UseVisualStyleBackColor = True
        '
        'p3
        '
        Me.p3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p3.Controls.Add(Me.s3)
        Me.p3.Controls.Add(Me.Label12)
        Me.p3.Controls.Add(Me.v3)
        Me.p3.Controls.Add(Me.Label14)
        Me.p3.Controls.Add(Me.Label15)
        Me.p3.Controls.Add(Me.b3)
        Me.p3.Location = New System.Drawing.Point(353, 15)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(159, 156)
        Me.p3.TabIndex = 3
        '
        's3
        '
        Me.s3.AutoSize = True
        Me.s3.Location = New System.Drawing.Point(85, 63)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(52, 13)
        Me.s3.TabIndex = 5
        Me.s3.Text = "PAGADO"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Estatus:"
        '
        'v3
        '
        Me.v3.AutoSize = True
        Me.v3.Location = New System.Drawing.Point(85, 39)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(61, 13)
        Me.v3.TabIndex = 3
        Me.v3.Text = "2000-12-12"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Vencimiento:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 31)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "3"
        '
        'b3
        '
        Me.b3.Location = New System.Drawing.Point(14, 101)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(103, 40)
        Me.b3.TabIndex = 0
        Me.b3.Tag = "3"
        Me.b3.Text = "PAGAR"
        Me.b3.UseVisualStyleBackColor = True
        '
        'p4
        '
        Me.p4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p4.Controls.Add(Me.s4)
        Me.p4.Controls.Add(Me.Label17)
        Me.p4.Controls.Add(Me.v4)
        Me.p4.Controls.Add(Me.Label19)
        Me.p4.Controls.Add(Me.Label20)
        Me.p4.Controls.Add(Me.b4)
        Me.p4.Location = New System.Drawing.Point(518, 15)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(159, 156)
        Me.p4.TabIndex = 4
        '
        's4
        '
        Me.s4.AutoSize = True
        Me.s4.Location = New System.Drawing.Point(85, 63)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(52, 13)
        Me.s4.TabIndex = 5
        Me.s4.Text = "PAGADO"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Estatus:"
        '
        'v4
        '
        Me.v4.AutoSize = True
        Me.v4.Location = New System.Drawing.Point(85, 39)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(61, 13)
        Me.v4.TabIndex = 3
        Me.v4.Text = "2000-12-12"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(11, 39)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Vencimiento:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(7, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 31)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "4"
        '
        'b4
        '
        Me.b4.Location = New System.Drawing.Point(14, 101)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(103, 40)
        Me.b4.TabIndex = 0
        Me.b4.Tag = "4"
        Me.b4.Text = "PAGAR"
        Me.b4.UseVisualStyleBackColor = True
        '
        'p5
        '
        Me.p5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p5.Controls.Add(Me.s5)
        Me.p5.Controls.Add(Me.Label22)
        Me.p5.Controls.Add(Me.v5)
        Me.p5.Controls.Add(Me.Label24)
        Me.p5.Controls.Add(Me.Label25)
        Me.p5.Controls.Add(Me.b5)
        Me.p5.Location = New System.Drawing.Point(683, 15)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(159, 156)
        Me.p5.TabIndex = 5
        '
        's5
        '
        Me.s5.AutoSize = True
        Me.s5.Location = New System.Drawing.Point(85, 63)
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(52, 13)
        Me.s5.TabIndex = 5
        Me.s5.Text = "PAGADO"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(11, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Estatus:"
        '
        'v5
        '
        Me.v5.AutoSize = True
        Me.v5.Location = New System.Drawing.Point(85, 39)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(61, 13)
        Me.v5.TabIndex = 3
        Me.v5.Text = "2000-12-12"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Vencimiento:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 31)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "5"
        '
        'b5
        '
        Me.b5.Location = New System.Drawing.Point(14, 101)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(103, 40)
        Me.b5.TabIndex = 0
        Me.b5.Tag = "5"
        Me.b5.Text = "PAGAR"
        Me.b5.UseVisualStyleBackColor = True
        '
        'p6
        '
        Me.p6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p6.Controls.Add(Me.s6)
        Me.p6.Controls.Add(Me.Label27)
        Me.p6.Controls.Add(Me.v6)
        Me.p6.Controls.Add(Me.Label29)
        Me.p6.Controls.Add(Me.Label30)
        Me.p6.Controls.Add(Me.b6)
        Me.p6.Location = New System.Drawing.Point(23, 177)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(159, 156)
        Me.p6.TabIndex = 6
        '
        's6
        '
        Me.s6.AutoSize = True
        Me.s6.Location = New System.Drawing.Point(85, 63)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(52, 13)
        Me.s6.TabIndex = 5
        Me.s6.Text = "PAGADO"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(11, 63)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Estatus:"
        '
        'v6
        '
        Me.v6.AutoSize = True
        Me.v6.Location = New System.Drawing.Point(85, 39)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(61, 13)
        Me.v6.TabIndex = 3
        Me.v6.Text = "2000-12-12"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(11, 39)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Vencimiento:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(7, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 31)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "6"
        '
        'b6
        '
        Me.b6.Location = New System.Drawing.Point(14, 101)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(103, 40)
        Me.b6.TabIndex = 0
        Me.b6.Tag = "6"
        Me.b6.Text = "PAGAR"
        Me.b6.UseVisualStyleBackColor = True
        '
        'p7
        '
        Me.p7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p7.Controls.Add(Me.s7)
        Me.p7.Controls.Add(Me.Label32)
        Me.p7.Controls.Add(Me.v7)
        Me.p7.Controls.Add(Me.Label34)
        Me.p7.Controls.Add(Me.Label35)
        Me.p7.Controls.Add(Me.b7)
        Me.p7.Location = New System.Drawing.Point(188, 177)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(159, 156)
        Me.p7.TabIndex = 7
        '
        's7
        '
        Me.s7.AutoSize = True
        Me.s7.Location = New System.Drawing.Point(85, 63)
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(52, 13)
        Me.s7.TabIndex = 5
        Me.s7.Text = "PAGADO"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(11, 63)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "Estatus:"
        '
        'v7
        '
        Me.v7.AutoSize = True
        Me.v7.Location = New System.Drawing.Point(85, 39)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(61, 13)
        Me.v7.TabIndex = 3
        Me.v7.Text = "2000-12-12"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(11, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(68, 13)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Vencimiento:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(7, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 31)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "7"
        '
        'b7
        '
        Me.b7.Location = New System.Drawing.Point(14, 101)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(103, 40)
        Me.b7.TabIndex = 0
        Me.b7.Tag = "7"
        Me.b7.Text = "PAGAR"
        Me.b7.UseVisualStyleBackColor = True
        '
        'p8
        '
        Me.p8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p8.Controls.Add(Me.s8)
        Me.p8.Controls.Add(Me.Label37)
        Me.p8.Controls.Add(Me.v8)
        Me.p8.Controls.Add(Me.Label39)
        Me.p8.Controls.Add(Me.Label40)
        Me.p8.Controls.Add(Me.b8)
        Me.p8.Location = New System.Drawing.Point(353, 177)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(159, 156)
        Me.p8.TabIndex = 8
        '
        's8
        '
        Me.s8.AutoSize = True
        Me.s8.Location = New System.Drawing.Point(85, 63)
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(52, 13)
        Me.s8.TabIndex = 5
        Me.s8.Text = "PAGADO"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(11, 63)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Estatus:"
        '
        'v8
        '
        Me.v8.AutoSize = True
        Me.v8.Location = New System.Drawing.Point(85, 39)
        Me.v8.Name = "v8"
        Me.v8.Size = New System.Drawing.Size(61, 13)
        Me.v8.TabIndex = 3
        Me.v8.Text = "2000-12-12"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(11, 39)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 13)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Vencimiento:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(7, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 31)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "8"
        '
        'b8
        '
        Me.b8.Location = New System.Drawing.Point(14, 101)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(103, 40)
        Me.b8.TabIndex = 0
        Me.b8.Tag = "8"
        Me.b8.Text = "PAGAR"
        Me.b8.UseVisualStyleBackColor = True
        '
        'p9
        '
        Me.p9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p9.Controls.Add(Me.s9)
        Me.p9.Controls.Add(Me.Label42)
        Me.p9.Controls.Add(Me.v9)
        Me.p9.Controls.Add(Me.Label44)
        Me.p9.Controls.Add(Me.Label45)
        Me.p9.Controls.Add(Me.b9)
        Me.p9.Location = New System.Drawing.Point(518, 177)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(159, 156)
        Me.p9.TabIndex = 9
        '
        's9
        '
        Me.s9.AutoSize = True
        Me.s9.Location = New System.Drawing.Point(85, 63)
        Me.s9.Name = "s9"
        Me.s9.Size = New System.Drawing.Size(52, 13)
        Me.s9.TabIndex = 5
        Me.s9.Text = "PAGADO"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(11, 63)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 13)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "Estatus:"
        '
        'v9
        '
        Me.v9.AutoSize = True
        Me.v9.Location = New System.Drawing.Point(85, 39)
        Me.v9.Name = "v9"
        Me.v9.Size = New System.Drawing.Size(61, 13)
        Me.v9.TabIndex = 3
        Me.v9.Text = "2000-12-12"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(11, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(68, 13)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Vencimiento:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(7, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 31)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "9"
        '
        'b9
        '
        Me.b9.Location = New System.Drawing.Point(14, 101)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(103, 40)
        Me.b9.TabIndex = 0
        Me.b9.Tag = "9"
        Me.b9.Text = "PAGAR"
        Me.b9.UseVisualStyleBackColor = True
        '
        'p10
        '
        Me.p10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p10.Controls.Add(Me.s10)
        Me.p10.Controls.Add(Me.Label47)
        Me.p10.Controls.Add(Me.v10)
        Me.p10.Controls.Add(Me.Label49)
        Me.p10.Controls.Add(Me.Label50)
        Me.p10.Controls.Add(Me.b10)
        Me.p10.Location = New System.Drawing.Point(683, 177)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(159, 156)
        Me.p10.TabIndex = 10
        '
        's10
        '
        Me.s10.AutoSize = True
        Me.s10.Location = New System.Drawing.Point(85, 63)
        Me.s10.Name = "s10"
        Me.s10.Size = New System.Drawing.Size(52, 13)
        Me.s10.TabIndex = 5
        Me.s10.Text = "PAGADO"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(11, 63)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 13)
        Me.Label47.TabIndex = 4
        Me.Label47.Text = "Estatus:"
        '
        'v10
        '
        Me.v10.AutoSize = True
        Me.v10.Location = New System.Drawing.Point(85, 39)
        Me.v10.Name = "v10"
        Me.v10.Size = New System.Drawing.Size(61, 13)
        Me.v10.TabIndex = 3
        Me.v10.Text = "2000-12-12"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(11, 39)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Vencimiento:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(7, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 31)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "10"
        '
        'b10
        '
        Me.b10.Location = New System.Drawing.Point(14, 101)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(103, 40)
        Me.b10.TabIndex = 0
        Me.b10.Tag = "10"
        Me.b10.Text = "PAGAR"
        Me.b10.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.p1)
        Me.Panel2.Controls.Add(Me.p10)
        Me.Panel2.Controls.Add(Me.p2)
        Me.Panel2.Controls.Add(Me.p9)
        Me.Panel2.Controls.Add(Me.p3)
        Me.Panel2.Controls.Add(Me.p8)
        Me.Panel2.Controls.Add(Me.p4)
        Me.Panel2.Controls.Add(Me.p7)
        Me.Panel2.Controls.Add(Me.p5)
        Me.Panel2.Controls.Add(Me.p6)
        Me.Panel2.Location = New System.Drawing.Point(12, 98)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(851, 348)
        Me.Panel2.TabIndex = 11
        Me.Panel2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 80)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "BUSCAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtNombre
        '
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(120, 38)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(404, 31)
        Me.txtNombre.TabIndex = 13
        Me.txtNombre.Text = "-"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(121, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 28)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Nombre:"
        '
        'txtNumero
        '
        Me.txtNumero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumero.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Location = New System.Drawing.Point(541, 12)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(87, 80)
        Me.txtNumero.TabIndex = 15
        Me.txtNumero.Text = "0"
        Me.txtNumero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEntrega
        '
        Me.BtnEntrega.Location = New System.Drawing.Point(634, 12)
        Me.BtnEntrega.Name = "BtnEntrega"
        Me.BtnEntrega.Size = New System.Drawing.Size(229, 39)
        Me.BtnEntrega.TabIndex = 16
        Me.BtnEntrega.Text = "Entrega Tanda"
        Me.BtnEntrega.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(634, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "A Partir del Dia:"
        '
        'Entrega
        '
        Me.Entrega.Location = New System.Drawing.Point(720, 56)
        Me.Entrega.Name = "Entrega"
        Me.Entrega.Size = New System.Drawing.Size(143, 36)
        Me.Entrega.TabIndex = 18
        Me.Entrega.Text = "19-NOV-2012 00:00:01"
        '
        'frmPagoTanda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 458)
        Me.Controls.Add(Me.Entrega)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnEntrega)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "frmPagoTanda"
        Me.Text = "frmPagoTanda"
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.p3.ResumeLayout(False)
        Me.p3.PerformLayout()
        Me.p4.ResumeLayout(False)
        Me.p4.PerformLayout()
        Me.p5.ResumeLayout(False)
        Me.p5.PerformLayout()
        Me.p6.ResumeLayout(False)
        Me.p6.PerformLayout()
        Me.p7.ResumeLayout(False)
        Me.p7.PerformLayout()
        Me.p8.ResumeLayout(False)
        Me.p8.PerformLayout()
        Me.p9.ResumeLayout(False)
        Me.p9.PerformLayout()
        Me.p10.ResumeLayout(False)
        Me.p10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents s1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents v1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents s2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents v2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents s3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents v3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents s4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents v4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents p5 As System.Windows.Forms.Panel
    Friend WithEvents s5 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents v5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents p6 As System.Windows.Forms.Panel
    Friend WithEvents s6 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents v6 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents p7 As System.Windows.Forms.Panel
    Friend WithEvents s7 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents v7 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents p8 As System.Windows.Forms.Panel
    Friend WithEvents s8 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents v8 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents p9 As System.Windows.Forms.Panel
    Friend WithEvents s9 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents v9 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents p10 As System.Windows.Forms.Panel
    Friend WithEvents s10 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents v10 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents b10 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtNombre As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNumero As System.Windows.Forms.Label
    Friend WithEvents BtnEntrega As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Entrega As System.Windows.Forms.Label
End Class
