<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fBodySetores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fBodySetores))
        Me.btnAdministrativo = New System.Windows.Forms.PictureBox()
        Me.btnFinanceiro = New System.Windows.Forms.PictureBox()
        CType(Me.btnAdministrativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFinanceiro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAdministrativo
        '
        Me.btnAdministrativo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnAdministrativo.Image = CType(resources.GetObject("btnAdministrativo.Image"), System.Drawing.Image)
        Me.btnAdministrativo.Location = New System.Drawing.Point(100, 88)
        Me.btnAdministrativo.Name = "btnAdministrativo"
        Me.btnAdministrativo.Size = New System.Drawing.Size(138, 107)
        Me.btnAdministrativo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnAdministrativo.TabIndex = 0
        Me.btnAdministrativo.TabStop = False
        '
        'btnFinanceiro
        '
        Me.btnFinanceiro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnFinanceiro.Image = CType(resources.GetObject("btnFinanceiro.Image"), System.Drawing.Image)
        Me.btnFinanceiro.Location = New System.Drawing.Point(263, 88)
        Me.btnFinanceiro.Name = "btnFinanceiro"
        Me.btnFinanceiro.Size = New System.Drawing.Size(138, 107)
        Me.btnFinanceiro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnFinanceiro.TabIndex = 1
        Me.btnFinanceiro.TabStop = False
        '
        'fBodySetores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btnFinanceiro)
        Me.Controls.Add(Me.btnAdministrativo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fBodySetores"
        Me.ShowInTaskbar = False
        CType(Me.btnAdministrativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFinanceiro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnAdministrativo As PictureBox
    Friend WithEvents btnFinanceiro As PictureBox
End Class
