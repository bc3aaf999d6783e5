<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ml_Recargas
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMenuL = New System.Windows.Forms.Panel()
        Me.btnLConsRecargas = New FontAwesome.Sharp.IconButton()
        Me.IconButton4 = New FontAwesome.Sharp.IconButton()
        Me.btnLRecargas = New FontAwesome.Sharp.IconButton()
        Me.btnConsultas = New FontAwesome.Sharp.IconButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnLClientes = New FontAwesome.Sharp.IconButton()
        Me.btnEdit = New FontAwesome.Sharp.IconButton()
        Me.btnMeuDia = New FontAwesome.Sharp.IconButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pnlLinhaTitulo = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdTitulo = New FontAwesome.Sharp.IconButton()
        Me.pnlMenuL.SuspendLayout()
        Me.pnlLinhaTitulo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenuL
        '
        Me.pnlMenuL.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pnlMenuL.Controls.Add(Me.btnLConsRecargas)
        Me.pnlMenuL.Controls.Add(Me.IconButton4)
        Me.pnlMenuL.Controls.Add(Me.btnLRecargas)
        Me.pnlMenuL.Controls.Add(Me.btnConsultas)
        Me.pnlMenuL.Controls.Add(Me.Panel1)
        Me.pnlMenuL.Controls.Add(Me.btnLClientes)
        Me.pnlMenuL.Controls.Add(Me.btnEdit)
        Me.pnlMenuL.Controls.Add(Me.btnMeuDia)
        Me.pnlMenuL.Controls.Add(Me.Panel5)
        Me.pnlMenuL.Controls.Add(Me.pnlLinhaTitulo)
        Me.pnlMenuL.Controls.Add(Me.cmdTitulo)
        Me.pnlMenuL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenuL.Location = New System.Drawing.Point(0, 0)
        Me.pnlMenuL.Name = "pnlMenuL"
        Me.pnlMenuL.Size = New System.Drawing.Size(210, 662)
        Me.pnlMenuL.TabIndex = 184
        '
        'btnLConsRecargas
        '
        Me.btnLConsRecargas.BackColor = System.Drawing.Color.Transparent
        Me.btnLConsRecargas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLConsRecargas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLConsRecargas.FlatAppearance.BorderSize = 0
        Me.btnLConsRecargas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLConsRecargas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLConsRecargas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLConsRecargas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLConsRecargas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLConsRecargas.ForeColor = System.Drawing.Color.White
        Me.btnLConsRecargas.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnLConsRecargas.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.btnLConsRecargas.IconSize = 22
        Me.btnLConsRecargas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLConsRecargas.Location = New System.Drawing.Point(0, 283)
        Me.btnLConsRecargas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLConsRecargas.Name = "btnLConsRecargas"
        Me.btnLConsRecargas.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLConsRecargas.Rotation = 0R
        Me.btnLConsRecargas.Size = New System.Drawing.Size(210, 30)
        Me.btnLConsRecargas.TabIndex = 43
        Me.btnLConsRecargas.Text = "Recargas"
        Me.btnLConsRecargas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLConsRecargas.UseVisualStyleBackColor = False
        '
        'IconButton4
        '
        Me.IconButton4.BackColor = System.Drawing.Color.Transparent
        Me.IconButton4.Dock = System.Windows.Forms.DockStyle.Top
        Me.IconButton4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.IconButton4.FlatAppearance.BorderSize = 0
        Me.IconButton4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IconButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IconButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton4.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.IconButton4.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IconButton4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.IconButton4.IconChar = FontAwesome.Sharp.IconChar.FolderOpen
        Me.IconButton4.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.IconButton4.IconSize = 28
        Me.IconButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IconButton4.Location = New System.Drawing.Point(0, 243)
        Me.IconButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.IconButton4.Name = "IconButton4"
        Me.IconButton4.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.IconButton4.Rotation = 0R
        Me.IconButton4.Size = New System.Drawing.Size(210, 40)
        Me.IconButton4.TabIndex = 42
        Me.IconButton4.Text = "Consultas"
        Me.IconButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IconButton4.UseVisualStyleBackColor = False
        '
        'btnLRecargas
        '
        Me.btnLRecargas.BackColor = System.Drawing.Color.Transparent
        Me.btnLRecargas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLRecargas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLRecargas.FlatAppearance.BorderSize = 0
        Me.btnLRecargas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLRecargas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLRecargas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLRecargas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLRecargas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLRecargas.ForeColor = System.Drawing.Color.White
        Me.btnLRecargas.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.btnLRecargas.IconColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.btnLRecargas.IconSize = 22
        Me.btnLRecargas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLRecargas.Location = New System.Drawing.Point(0, 213)
        Me.btnLRecargas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLRecargas.Name = "btnLRecargas"
        Me.btnLRecargas.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLRecargas.Rotation = 0R
        Me.btnLRecargas.Size = New System.Drawing.Size(210, 30)
        Me.btnLRecargas.TabIndex = 39
        Me.btnLRecargas.Text = "Recargas"
        Me.btnLRecargas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLRecargas.UseVisualStyleBackColor = False
        '
        'btnConsultas
        '
        Me.btnConsultas.BackColor = System.Drawing.Color.Transparent
        Me.btnConsultas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnConsultas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnConsultas.FlatAppearance.BorderSize = 0
        Me.btnConsultas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnConsultas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnConsultas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConsultas.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnConsultas.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsultas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnConsultas.IconChar = FontAwesome.Sharp.IconChar.FolderOpen
        Me.btnConsultas.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnConsultas.IconSize = 28
        Me.btnConsultas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConsultas.Location = New System.Drawing.Point(0, 173)
        Me.btnConsultas.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConsultas.Name = "btnConsultas"
        Me.btnConsultas.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnConsultas.Rotation = 0R
        Me.btnConsultas.Size = New System.Drawing.Size(210, 40)
        Me.btnConsultas.TabIndex = 38
        Me.btnConsultas.Text = "Lançamentos"
        Me.btnConsultas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConsultas.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 163)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 10)
        Me.Panel1.TabIndex = 40
        '
        'btnLClientes
        '
        Me.btnLClientes.BackColor = System.Drawing.Color.Transparent
        Me.btnLClientes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnLClientes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLClientes.FlatAppearance.BorderSize = 0
        Me.btnLClientes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnLClientes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnLClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLClientes.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnLClientes.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLClientes.ForeColor = System.Drawing.Color.White
        Me.btnLClientes.IconChar = FontAwesome.Sharp.IconChar.UserCheck
        Me.btnLClientes.IconColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLClientes.IconSize = 22
        Me.btnLClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLClientes.Location = New System.Drawing.Point(0, 133)
        Me.btnLClientes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLClientes.Name = "btnLClientes"
        Me.btnLClientes.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.btnLClientes.Rotation = 0R
        Me.btnLClientes.Size = New System.Drawing.Size(210, 30)
        Me.btnLClientes.TabIndex = 41
        Me.btnLClientes.Text = "Clientes"
        Me.btnLClientes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLClientes.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.Transparent
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEdit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnEdit.FlatAppearance.BorderSize = 0
        Me.btnEdit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnEdit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnEdit.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnEdit.IconChar = FontAwesome.Sharp.IconChar.Edit
        Me.btnEdit.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.btnEdit.IconSize = 28
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit.Location = New System.Drawing.Point(0, 93)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnEdit.Rotation = 0R
        Me.btnEdit.Size = New System.Drawing.Size(210, 40)
        Me.btnEdit.TabIndex = 37
        Me.btnEdit.Text = "Cadastros"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnMeuDia
        '
        Me.btnMeuDia.BackColor = System.Drawing.Color.Transparent
        Me.btnMeuDia.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMeuDia.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnMeuDia.FlatAppearance.BorderSize = 0
        Me.btnMeuDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btnMeuDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMeuDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMeuDia.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.btnMeuDia.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMeuDia.ForeColor = System.Drawing.Color.White
        Me.btnMeuDia.IconChar = FontAwesome.Sharp.IconChar.CalendarAlt
        Me.btnMeuDia.IconColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnMeuDia.IconSize = 28
        Me.btnMeuDia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMeuDia.Location = New System.Drawing.Point(0, 53)
        Me.btnMeuDia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMeuDia.Name = "btnMeuDia"
        Me.btnMeuDia.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.btnMeuDia.Rotation = 0R
        Me.btnMeuDia.Size = New System.Drawing.Size(210, 40)
        Me.btnMeuDia.TabIndex = 19
        Me.btnMeuDia.Text = "Meu dia"
        Me.btnMeuDia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMeuDia.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 43)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(210, 10)
        Me.Panel5.TabIndex = 30
        '
        'pnlLinhaTitulo
        '
        Me.pnlLinhaTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.pnlLinhaTitulo.Controls.Add(Me.Panel4)
        Me.pnlLinhaTitulo.Controls.Add(Me.Panel3)
        Me.pnlLinhaTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLinhaTitulo.Location = New System.Drawing.Point(0, 42)
        Me.pnlLinhaTitulo.Name = "pnlLinhaTitulo"
        Me.pnlLinhaTitulo.Size = New System.Drawing.Size(210, 1)
        Me.pnlLinhaTitulo.TabIndex = 29
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(194, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(16, 1)
        Me.Panel4.TabIndex = 27
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(16, 1)
        Me.Panel3.TabIndex = 26
        '
        'cmdTitulo
        '
        Me.cmdTitulo.BackColor = System.Drawing.Color.Transparent
        Me.cmdTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdTitulo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdTitulo.FlatAppearance.BorderSize = 0
        Me.cmdTitulo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdTitulo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTitulo.Flip = FontAwesome.Sharp.FlipOrientation.Normal
        Me.cmdTitulo.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTitulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdTitulo.IconChar = FontAwesome.Sharp.IconChar.Print
        Me.cmdTitulo.IconColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdTitulo.IconSize = 28
        Me.cmdTitulo.Location = New System.Drawing.Point(0, 0)
        Me.cmdTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdTitulo.Name = "cmdTitulo"
        Me.cmdTitulo.Rotation = 0R
        Me.cmdTitulo.Size = New System.Drawing.Size(210, 42)
        Me.cmdTitulo.TabIndex = 18
        Me.cmdTitulo.Text = "Recargas"
        Me.cmdTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTitulo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdTitulo.UseVisualStyleBackColor = False
        '
        'ml_Recargas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 662)
        Me.Controls.Add(Me.pnlMenuL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ml_Recargas"
        Me.Text = "Início"
        Me.pnlMenuL.ResumeLayout(False)
        Me.pnlLinhaTitulo.ResumeLayout(False)
        Me.ResumeLayout(False)

End Sub

    Friend WithEvents pnlMenuL As Panel
    Friend WithEvents btnMeuDia As FontAwesome.Sharp.IconButton
    Friend WithEvents cmdTitulo As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlLinhaTitulo As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents btnLConsRecargas As FontAwesome.Sharp.IconButton
    Friend WithEvents IconButton4 As FontAwesome.Sharp.IconButton
    Friend WithEvents btnLRecargas As FontAwesome.Sharp.IconButton
    Friend WithEvents btnConsultas As FontAwesome.Sharp.IconButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnLClientes As FontAwesome.Sharp.IconButton
    Friend WithEvents btnEdit As FontAwesome.Sharp.IconButton
End Class
