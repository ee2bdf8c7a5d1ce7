<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmingreso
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbocurso = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtn1 = New System.Windows.Forms.TextBox()
        Me.txtn3 = New System.Windows.Forms.TextBox()
        Me.txtn2 = New System.Windows.Forms.TextBox()
        Me.txtn4 = New System.Windows.Forms.TextBox()
        Me.btnagregar = New System.Windows.Forms.Button()
        Me.btnnuevo = New System.Windows.Forms.Button()
        Me.btnreiniciar = New System.Windows.Forms.Button()
        Me.btnsalir = New System.Windows.Forms.Button()
        Me.lstn = New System.Windows.Forms.ListBox()
        Me.lstcurso = New System.Windows.Forms.ListBox()
        Me.lstn1 = New System.Windows.Forms.ListBox()
        Me.lstn2 = New System.Windows.Forms.ListBox()
        Me.lstn3 = New System.Windows.Forms.ListBox()
        Me.lstn4 = New System.Windows.Forms.ListBox()
        Me.piccurso = New System.Windows.Forms.PictureBox()
        CType(Me.piccurso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(143, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(249, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Módulo de Ingreso de Notas"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(34, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 25)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Área:"
        '
        'cbocurso
        '
        Me.cbocurso.FormattingEnabled = True
        Me.cbocurso.Items.AddRange(New Object() {"Arte y Cultura", "Ciencia y Tecnología", "Ciencias Sociales", "Comunicación", "DPCC", "Educación Física", "Edeucación para el Trabajo", "Educación Religiosa", "Idioma Extranjero: Chino", "Idioma Extranjero: Inglés", "Informática", "Matemática"})
        Me.cbocurso.Location = New System.Drawing.Point(92, 71)
        Me.cbocurso.Name = "cbocurso"
        Me.cbocurso.Size = New System.Drawing.Size(214, 24)
        Me.cbocurso.TabIndex = 2
        Me.cbocurso.Text = "Seleccionar curso:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(46, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 25)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Nota 1:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Control
        Me.Label6.Location = New System.Drawing.Point(46, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 25)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Nota 2:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Control
        Me.Label7.Location = New System.Drawing.Point(182, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 25)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Nota 3:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.Location = New System.Drawing.Point(182, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 25)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Nota 4:"
        '
        'txtn1
        '
        Me.txtn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn1.Location = New System.Drawing.Point(133, 125)
        Me.txtn1.Name = "txtn1"
        Me.txtn1.Size = New System.Drawing.Size(43, 26)
        Me.txtn1.TabIndex = 4
        Me.txtn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtn3
        '
        Me.txtn3.Enabled = False
        Me.txtn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn3.Location = New System.Drawing.Point(263, 123)
        Me.txtn3.Name = "txtn3"
        Me.txtn3.Size = New System.Drawing.Size(43, 26)
        Me.txtn3.TabIndex = 4
        Me.txtn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtn2
        '
        Me.txtn2.Enabled = False
        Me.txtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn2.Location = New System.Drawing.Point(133, 183)
        Me.txtn2.Name = "txtn2"
        Me.txtn2.Size = New System.Drawing.Size(43, 26)
        Me.txtn2.TabIndex = 4
        Me.txtn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtn4
        '
        Me.txtn4.Enabled = False
        Me.txtn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn4.Location = New System.Drawing.Point(263, 183)
        Me.txtn4.Name = "txtn4"
        Me.txtn4.Size = New System.Drawing.Size(43, 26)
        Me.txtn4.TabIndex = 4
        Me.txtn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnagregar
        '
        Me.btnagregar.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnagregar.Enabled = False
        Me.btnagregar.ForeColor = System.Drawing.SystemColors.Control
        Me.btnagregar.Location = New System.Drawing.Point(39, 235)
        Me.btnagregar.Name = "btnagregar"
        Me.btnagregar.Size = New System.Drawing.Size(106, 33)
        Me.btnagregar.TabIndex = 5
        Me.btnagregar.Text = "Agregar"
        Me.btnagregar.UseVisualStyleBackColor = False
        '
        'btnnuevo
        '
        Me.btnnuevo.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnnuevo.ForeColor = System.Drawing.SystemColors.Control
        Me.btnnuevo.Location = New System.Drawing.Point(178, 235)
        Me.btnnuevo.Name = "btnnuevo"
        Me.btnnuevo.Size = New System.Drawing.Size(106, 33)
        Me.btnnuevo.TabIndex = 5
        Me.btnnuevo.Text = "Nuevo"
        Me.btnnuevo.UseVisualStyleBackColor = False
        '
        'btnreiniciar
        '
        Me.btnreiniciar.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnreiniciar.ForeColor = System.Drawing.SystemColors.Control
        Me.btnreiniciar.Location = New System.Drawing.Point(157, 497)
        Me.btnreiniciar.Name = "btnreiniciar"
        Me.btnreiniciar.Size = New System.Drawing.Size(106, 33)
        Me.btnreiniciar.TabIndex = 5
        Me.btnreiniciar.Text = "Reiniciar"
        Me.btnreiniciar.UseVisualStyleBackColor = False
        '
        'btnsalir
        '
        Me.btnsalir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.btnsalir.ForeColor = System.Drawing.SystemColors.Control
        Me.btnsalir.Location = New System.Drawing.Point(350, 497)
        Me.btnsalir.Name = "btnsalir"
        Me.btnsalir.Size = New System.Drawing.Size(106, 33)
        Me.btnsalir.TabIndex = 5
        Me.btnsalir.Text = "Salir"
        Me.btnsalir.UseVisualStyleBackColor = False
        '
        'lstn
        '
        Me.lstn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstn.FormattingEnabled = True
        Me.lstn.ItemHeight = 20
        Me.lstn.Location = New System.Drawing.Point(39, 292)
        Me.lstn.Name = "lstn"
        Me.lstn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lstn.Size = New System.Drawing.Size(46, 184)
        Me.lstn.TabIndex = 6
        '
        'lstcurso
        '
        Me.lstcurso.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstcurso.FormattingEnabled = True
        Me.lstcurso.ItemHeight = 20
        Me.lstcurso.Location = New System.Drawing.Point(92, 292)
        Me.lstcurso.Name = "lstcurso"
        Me.lstcurso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstcurso.Size = New System.Drawing.Size(280, 184)
        Me.lstcurso.TabIndex = 6
        '
        'lstn1
        '
        Me.lstn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstn1.FormattingEnabled = True
        Me.lstn1.ItemHeight = 20
        Me.lstn1.Location = New System.Drawing.Point(378, 292)
        Me.lstn1.Name = "lstn1"
        Me.lstn1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lstn1.Size = New System.Drawing.Size(46, 184)
        Me.lstn1.TabIndex = 6
        '
        'lstn2
        '
        Me.lstn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstn2.FormattingEnabled = True
        Me.lstn2.ItemHeight = 20
        Me.lstn2.Location = New System.Drawing.Point(430, 292)
        Me.lstn2.Name = "lstn2"
        Me.lstn2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lstn2.Size = New System.Drawing.Size(46, 184)
        Me.lstn2.TabIndex = 6
        '
        'lstn3
        '
        Me.lstn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstn3.FormattingEnabled = True
        Me.lstn3.ItemHeight = 20
        Me.lstn3.Location = New System.Drawing.Point(485, 292)
        Me.lstn3.Name = "lstn3"
        Me.lstn3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lstn3.Size = New System.Drawing.Size(46, 184)
        Me.lstn3.TabIndex = 6
        '
        'lstn4
        '
        Me.lstn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstn4.FormattingEnabled = True
        Me.lstn4.ItemHeight = 20
        Me.lstn4.Location = New System.Drawing.Point(537, 292)
        Me.lstn4.Name = "lstn4"
        Me.lstn4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lstn4.Size = New System.Drawing.Size(46, 184)
        Me.lstn4.TabIndex = 6
        '
        'piccurso
        '
        Me.piccurso.Image = My.Resources.Resources.Educación_para_el_Trabajo
        Me.piccurso.Location = New System.Drawing.Point(312, 71)
        Me.piccurso.Name = "piccurso"
        Me.piccurso.Size = New System.Drawing.Size(273, 185)
        Me.piccurso.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piccurso.TabIndex = 3
        Me.piccurso.TabStop = False
        Me.piccurso.Visible = False
        '
        'frmingreso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(606, 542)
        Me.Controls.Add(Me.lstcurso)
        Me.Controls.Add(Me.lstn4)
        Me.Controls.Add(Me.lstn3)
        Me.Controls.Add(Me.lstn2)
        Me.Controls.Add(Me.lstn1)
        Me.Controls.Add(Me.lstn)
        Me.Controls.Add(Me.btnsalir)
        Me.Controls.Add(Me.btnreiniciar)
        Me.Controls.Add(Me.btnnuevo)
        Me.Controls.Add(Me.btnagregar)
        Me.Controls.Add(Me.txtn4)
        Me.Controls.Add(Me.txtn3)
        Me.Controls.Add(Me.txtn2)
        Me.Controls.Add(Me.txtn1)
        Me.Controls.Add(Me.piccurso)
        Me.Controls.Add(Me.cbocurso)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmingreso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Notas"
        CType(Me.piccurso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbocurso As System.Windows.Forms.ComboBox
    Friend WithEvents piccurso As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtn1 As System.Windows.Forms.TextBox
    Friend WithEvents txtn3 As System.Windows.Forms.TextBox
    Friend WithEvents txtn2 As System.Windows.Forms.TextBox
    Friend WithEvents txtn4 As System.Windows.Forms.TextBox
    Friend WithEvents btnagregar As System.Windows.Forms.Button
    Friend WithEvents btnnuevo As System.Windows.Forms.Button
    Friend WithEvents btnreiniciar As System.Windows.Forms.Button
    Friend WithEvents btnsalir As System.Windows.Forms.Button
    Friend WithEvents lstn As System.Windows.Forms.ListBox
    Friend WithEvents lstcurso As System.Windows.Forms.ListBox
    Friend WithEvents lstn1 As System.Windows.Forms.ListBox
    Friend WithEvents lstn2 As System.Windows.Forms.ListBox
    Friend WithEvents lstn3 As System.Windows.Forms.ListBox
    Friend WithEvents lstn4 As System.Windows.Forms.ListBox

End Class
