<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlainMessage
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtValue = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ButtonCombo = New System.Windows.Forms.Panel
        Me.ComboSelect = New System.Windows.Forms.ComboBox
        Me.btnCombo = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Panel
        Me.BtnOK = New System.Windows.Forms.Button
        Me.ButtonsYesNo = New System.Windows.Forms.Panel
        Me.BtnYes = New System.Windows.Forms.Button
        Me.btnNO = New System.Windows.Forms.Button
        Me.Imagen = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ButtonCombo.SuspendLayout()
        Me.ButtonOK.SuspendLayout()
        Me.ButtonsYesNo.SuspendLayout()
        CType(Me.Imagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtValue)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Imagen)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(20, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(860, 174)
        Me.Panel1.TabIndex = 0
        '
        'txtValue
        '
        Me.txtValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValue.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.ForeColor = System.Drawing.Color.White
        Me.txtValue.Location = New System.Drawing.Point(136, 0)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.txtValue.Size = New System.Drawing.Size(724, 120)
        Me.txtValue.TabIndex = 2
        Me.txtValue.Text = "Label1"
        Me.txtValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonCombo)
        Me.Panel2.Controls.Add(Me.ButtonOK)
        Me.Panel2.Controls.Add(Me.ButtonsYesNo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(136, 120)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(724, 54)
        Me.Panel2.TabIndex = 1
        '
        'ButtonCombo
        '
        Me.ButtonCombo.Controls.Add(Me.ComboSelect)
        Me.ButtonCombo.Controls.Add(Me.btnCombo)
        Me.ButtonCombo.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonCombo.Location = New System.Drawing.Point(180, 0)
        Me.ButtonCombo.Name = "ButtonCombo"
        Me.ButtonCombo.Size = New System.Drawing.Size(400, 54)
        Me.ButtonCombo.TabIndex = 4
        Me.ButtonCombo.Visible = False
        '
        'ComboSelect
        '
        Me.ComboSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSelect.FormattingEnabled = True
        Me.ComboSelect.Location = New System.Drawing.Point(17, 14)
        Me.ComboSelect.Name = "ComboSelect"
        Me.ComboSelect.Size = New System.Drawing.Size(250, 28)
        Me.ComboSelect.TabIndex = 1
        '
        'btnCombo
        '
        Me.btnCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCombo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCombo.ForeColor = System.Drawing.Color.White
        Me.btnCombo.Location = New System.Drawing.Point(273, 10)
        Me.btnCombo.Name = "btnCombo"
        Me.btnCombo.Size = New System.Drawing.Size(108, 35)
        Me.btnCombo.TabIndex = 0
        Me.btnCombo.Text = "OK"
        Me.btnCombo.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Controls.Add(Me.BtnOK)
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonOK.Location = New System.Drawing.Point(580, 0)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(78, 54)
        Me.ButtonOK.TabIndex = 3
        Me.ButtonOK.Visible = False
        '
        'BtnOK
        '
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOK.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.ForeColor = System.Drawing.Color.White
        Me.BtnOK.Location = New System.Drawing.Point(29, 9)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(246, 35)
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'ButtonsYesNo
        '
        Me.ButtonsYesNo.Controls.Add(Me.BtnYes)
        Me.ButtonsYesNo.Controls.Add(Me.btnNO)
        Me.ButtonsYesNo.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonsYesNo.Location = New System.Drawing.Point(658, 0)
        Me.ButtonsYesNo.Name = "ButtonsYesNo"
        Me.ButtonsYesNo.Size = New System.Drawing.Size(66, 54)
        Me.ButtonsYesNo.TabIndex = 2
        Me.ButtonsYesNo.Visible = False
        '
        'BtnYes
        '
        Me.BtnYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnYes.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnYes.ForeColor = System.Drawing.Color.White
        Me.BtnYes.Location = New System.Drawing.Point(156, 9)
        Me.BtnYes.Name = "BtnYes"
        Me.BtnYes.Size = New System.Drawing.Size(119, 35)
        Me.BtnYes.TabIndex = 0
        Me.BtnYes.Text = "SI"
        Me.BtnYes.UseVisualStyleBackColor = True
        '
        'btnNO
        '
        Me.btnNO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNO.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNO.ForeColor = System.Drawing.Color.White
        Me.btnNO.Location = New System.Drawing.Point(31, 9)
        Me.btnNO.Name = "btnNO"
        Me.btnNO.Size = New System.Drawing.Size(119, 35)
        Me.btnNO.TabIndex = 1
        Me.btnNO.Text = "NO"
        Me.btnNO.UseVisualStyleBackColor = True
        '
        'Imagen
        '
        Me.Imagen.Dock = System.Windows.Forms.DockStyle.Left
        Me.Imagen.Image = My.Resources.Resources._1348515906_messagebox_warning
        Me.Imagen.Location = New System.Drawing.Point(0, 0)
        Me.Imagen.Name = "Imagen"
        Me.Imagen.Size = New System.Drawing.Size(136, 174)
        Me.Imagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Imagen.TabIndex = 0
        Me.Imagen.TabStop = False
        '
        'frmPlainMessage
        '
        Me.AcceptButton = Me.BtnYes
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(900, 214)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPlainMessage"
        Me.Padding = New System.Windows.Forms.Padding(20)
        Me.Text = "PlainMessage"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ButtonCombo.ResumeLayout(False)
        Me.ButtonOK.ResumeLayout(False)
        Me.ButtonsYesNo.ResumeLayout(False)
        CType(Me.Imagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Imagen As System.Windows.Forms.PictureBox
    Friend WithEvents txtValue As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnNO As System.Windows.Forms.Button
    Friend WithEvents BtnYes As System.Windows.Forms.Button
    Friend WithEvents ButtonsYesNo As System.Windows.Forms.Panel
    Friend WithEvents ButtonOK As System.Windows.Forms.Panel
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCombo As System.Windows.Forms.Panel
    Friend WithEvents ComboSelect As System.Windows.Forms.ComboBox
    Friend WithEvents btnCombo As System.Windows.Forms.Button
End Class
