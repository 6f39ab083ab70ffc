<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UNIDADES = New System.Windows.Forms.ComboBox()
        Me.TXT_ANDAR = New System.Windows.Forms.Label()
        Me.ANDAR_P1 = New System.Windows.Forms.ComboBox()
        Me.ANDAR_P2 = New System.Windows.Forms.ComboBox()
        Me.ANDAR_P3 = New System.Windows.Forms.ComboBox()
        Me.ANDAR_VLO = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ANDAR_PARAISO = New System.Windows.Forms.ComboBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(195, 399)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(99, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Instalar"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 399)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(99, 30)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Sair"
        Me.Button2.UseCompatibleTextRendering = True
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 302)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 21)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Unidade:"
        '
        'UNIDADES
        '
        Me.UNIDADES.BackColor = System.Drawing.Color.White
        Me.UNIDADES.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UNIDADES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UNIDADES.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UNIDADES.FormattingEnabled = True
        Me.UNIDADES.Items.AddRange(New Object() {"BERRINI", "PARAISO", "PAULISTA 1", "PAULISTA 2", "PAULISTA 3", "VILA MARIANA", "VILA OLIMPIA"})
        Me.UNIDADES.Location = New System.Drawing.Point(88, 303)
        Me.UNIDADES.Name = "UNIDADES"
        Me.UNIDADES.Size = New System.Drawing.Size(206, 25)
        Me.UNIDADES.TabIndex = 4
        '
        'TXT_ANDAR
        '
        Me.TXT_ANDAR.AutoSize = True
        Me.TXT_ANDAR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TXT_ANDAR.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_ANDAR.Location = New System.Drawing.Point(12, 348)
        Me.TXT_ANDAR.Name = "TXT_ANDAR"
        Me.TXT_ANDAR.Size = New System.Drawing.Size(64, 21)
        Me.TXT_ANDAR.TabIndex = 5
        Me.TXT_ANDAR.Text = "Andar:"
        Me.TXT_ANDAR.Visible = False
        '
        'ANDAR_P1
        '
        Me.ANDAR_P1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ANDAR_P1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ANDAR_P1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANDAR_P1.FormattingEnabled = True
        Me.ANDAR_P1.Items.AddRange(New Object() {"1 ANDAR ( COLORIDA )", "2 ANDAR", "3 ANDAR", "4 ANDAR", "5 ANDAR", "6 ANDAR", "7 ANDAR", "8 ANDAR", "9 ANDAR", "10 ANDAR", "11 ANDAR", "12 ANDAR", "13 ANDAR", "14 ANDAR"})
        Me.ANDAR_P1.Location = New System.Drawing.Point(88, 348)
        Me.ANDAR_P1.Name = "ANDAR_P1"
        Me.ANDAR_P1.Size = New System.Drawing.Size(206, 25)
        Me.ANDAR_P1.TabIndex = 7
        Me.ANDAR_P1.Visible = False
        '
        'ANDAR_P2
        '
        Me.ANDAR_P2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ANDAR_P2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ANDAR_P2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANDAR_P2.FormattingEnabled = True
        Me.ANDAR_P2.Items.AddRange(New Object() {"MEZANINO ( COLORIDA )", "1 ANDAR", "2 ANDAR", "3 ANDAR", "4 ANDAR", "5 ANDAR", "6 ANDAR", "7 ANDAR", "8 ANDAR", "9 ANDAR", "10 ANDAR", "11 ANDAR", "12 ANDAR"})
        Me.ANDAR_P2.Location = New System.Drawing.Point(87, 348)
        Me.ANDAR_P2.Name = "ANDAR_P2"
        Me.ANDAR_P2.Size = New System.Drawing.Size(206, 25)
        Me.ANDAR_P2.TabIndex = 8
        Me.ANDAR_P2.Visible = False
        '
        'ANDAR_P3
        '
        Me.ANDAR_P3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ANDAR_P3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ANDAR_P3.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANDAR_P3.FormattingEnabled = True
        Me.ANDAR_P3.Items.AddRange(New Object() {"1 ANDAR", "2 ANDAR", "3 ANDAR", "4 ANDAR", "5 ANDAR", "6 ANDAR", "7 ANDAR", "8 ANDAR", "9 ANDAR", "10 ANDAR", "11 ANDAR", "12 ANDAR", "13 ANDAR"})
        Me.ANDAR_P3.Location = New System.Drawing.Point(87, 348)
        Me.ANDAR_P3.Name = "ANDAR_P3"
        Me.ANDAR_P3.Size = New System.Drawing.Size(206, 25)
        Me.ANDAR_P3.TabIndex = 9
        Me.ANDAR_P3.Visible = False
        '
        'ANDAR_VLO
        '
        Me.ANDAR_VLO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ANDAR_VLO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ANDAR_VLO.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANDAR_VLO.FormattingEnabled = True
        Me.ANDAR_VLO.Items.AddRange(New Object() {"LOJA", "MEZANINO ( COLORIDA )", "1 ANDAR", "2 ANDAR", "3 ANDAR", "4 ANDAR", "5 ANDAR", "6 ANDAR", "7 ANDAR", "8 ANDAR"})
        Me.ANDAR_VLO.Location = New System.Drawing.Point(87, 349)
        Me.ANDAR_VLO.Name = "ANDAR_VLO"
        Me.ANDAR_VLO.Size = New System.Drawing.Size(206, 25)
        Me.ANDAR_VLO.TabIndex = 10
        Me.ANDAR_VLO.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(282, 280)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ANDAR_PARAISO
        '
        Me.ANDAR_PARAISO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ANDAR_PARAISO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ANDAR_PARAISO.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANDAR_PARAISO.FormattingEnabled = True
        Me.ANDAR_PARAISO.Items.AddRange(New Object() {"7 ANDAR", "11 ANDAR"})
        Me.ANDAR_PARAISO.Location = New System.Drawing.Point(88, 348)
        Me.ANDAR_PARAISO.Name = "ANDAR_PARAISO"
        Me.ANDAR_PARAISO.Size = New System.Drawing.Size(206, 25)
        Me.ANDAR_PARAISO.TabIndex = 11
        Me.ANDAR_PARAISO.Visible = False
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(305, 441)
        Me.Controls.Add(Me.ANDAR_PARAISO)
        Me.Controls.Add(Me.ANDAR_VLO)
        Me.Controls.Add(Me.ANDAR_P3)
        Me.Controls.Add(Me.ANDAR_P2)
        Me.Controls.Add(Me.ANDAR_P1)
        Me.Controls.Add(Me.TXT_ANDAR)
        Me.Controls.Add(Me.UNIDADES)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Principal"
        Me.Text = "Garvivo Office - Printer Install"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents UNIDADES As ComboBox
    Friend WithEvents TXT_ANDAR As Label
    Friend WithEvents ANDAR_P1 As ComboBox
    Friend WithEvents ANDAR_P2 As ComboBox
    Friend WithEvents ANDAR_P3 As ComboBox
    Friend WithEvents ANDAR_VLO As ComboBox
    Friend WithEvents ANDAR_PARAISO As ComboBox
End Class
