Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents A1 As System.Windows.Forms.Label
    Friend WithEvents A2 As System.Windows.Forms.Label
    Friend WithEvents A3 As System.Windows.Forms.Label
    Friend WithEvents A4 As System.Windows.Forms.Label
    Friend WithEvents A5 As System.Windows.Forms.Label
    Friend WithEvents A6 As System.Windows.Forms.Label
    Friend WithEvents A7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents A8 As System.Windows.Forms.Label
    Friend WithEvents Cobrar As System.Windows.Forms.Button
    Friend WithEvents Siguiente As System.Windows.Forms.Button
    Friend WithEvents Previo As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Reg As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.A1 = New System.Windows.Forms.Label
        Me.A2 = New System.Windows.Forms.Label
        Me.A3 = New System.Windows.Forms.Label
        Me.A4 = New System.Windows.Forms.Label
        Me.A5 = New System.Windows.Forms.Label
        Me.A6 = New System.Windows.Forms.Label
        Me.A7 = New System.Windows.Forms.Label
        Me.A8 = New System.Windows.Forms.Label
        Me.Cobrar = New System.Windows.Forms.Button
        Me.Siguiente = New System.Windows.Forms.Button
        Me.Previo = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Reg = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Compañia:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Fecha de entrega:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Estado:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Fecha prevista de cobro:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Primeras Consultas:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Revisiones:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Ecografías:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Quirófanos:"
        '
        'A1
        '
        Me.A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A1.Location = New System.Drawing.Point(192, 32)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(96, 23)
        Me.A1.TabIndex = 8
        Me.A1.Text = "AAAA"
        '
        'A2
        '
        Me.A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A2.Location = New System.Drawing.Point(192, 56)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(112, 23)
        Me.A2.TabIndex = 9
        Me.A2.Text = "AAAA"
        '
        'A3
        '
        Me.A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A3.Location = New System.Drawing.Point(192, 80)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(88, 23)
        Me.A3.TabIndex = 10
        Me.A3.Text = "AAAA"
        '
        'A4
        '
        Me.A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A4.Location = New System.Drawing.Point(192, 104)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(88, 23)
        Me.A4.TabIndex = 11
        Me.A4.Text = "AAAA"
        '
        'A5
        '
        Me.A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A5.Location = New System.Drawing.Point(192, 128)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(88, 23)
        Me.A5.TabIndex = 12
        Me.A5.Text = "AAAA"
        '
        'A6
        '
        Me.A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A6.Location = New System.Drawing.Point(192, 152)
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(168, 23)
        Me.A6.TabIndex = 13
        Me.A6.Text = "AAAA"
        '
        'A7
        '
        Me.A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A7.Location = New System.Drawing.Point(192, 176)
        Me.A7.Name = "A7"
        Me.A7.Size = New System.Drawing.Size(168, 23)
        Me.A7.TabIndex = 14
        Me.A7.Text = "AAAA"
        '
        'A8
        '
        Me.A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A8.Location = New System.Drawing.Point(192, 200)
        Me.A8.Name = "A8"
        Me.A8.Size = New System.Drawing.Size(184, 23)
        Me.A8.TabIndex = 15
        Me.A8.Text = "AAAA"
        '
        'Cobrar
        '
        Me.Cobrar.Location = New System.Drawing.Point(8, 240)
        Me.Cobrar.Name = "Cobrar"
        Me.Cobrar.Size = New System.Drawing.Size(96, 32)
        Me.Cobrar.TabIndex = 16
        Me.Cobrar.Text = "&Cobrado"
        '
        'Siguiente
        '
        Me.Siguiente.Location = New System.Drawing.Point(311, 240)
        Me.Siguiente.Name = "Siguiente"
        Me.Siguiente.Size = New System.Drawing.Size(96, 32)
        Me.Siguiente.TabIndex = 17
        Me.Siguiente.Text = "&Siguiente"
        '
        'Previo
        '
        Me.Previo.Location = New System.Drawing.Point(210, 240)
        Me.Previo.Name = "Previo"
        Me.Previo.Size = New System.Drawing.Size(96, 32)
        Me.Previo.TabIndex = 18
        Me.Previo.Text = "&Previo"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(109, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 32)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "&Cerrar"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(48, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(328, 23)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "aaaaa"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Registro"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Reg)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(288, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 56)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Reg
        '
        Me.Reg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reg.Location = New System.Drawing.Point(32, 32)
        Me.Reg.Name = "Reg"
        Me.Reg.Size = New System.Drawing.Size(64, 16)
        Me.Reg.TabIndex = 22
        Me.Reg.Text = "0 de 0"
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(424, 286)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Previo)
        Me.Controls.Add(Me.Siguiente)
        Me.Controls.Add(Me.Cobrar)
        Me.Controls.Add(Me.A8)
        Me.Controls.Add(Me.A7)
        Me.Controls.Add(Me.A6)
        Me.Controls.Add(Me.A5)
        Me.Controls.Add(Me.A4)
        Me.Controls.Add(Me.A3)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.A1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.Text = "Form3"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
