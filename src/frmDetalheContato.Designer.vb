<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetalheContato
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
        Me.lbNome = New System.Windows.Forms.Label()
        Me.lbTelefone = New System.Windows.Forms.Label()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.lbHomePage = New System.Windows.Forms.Label()
        Me.lbDataNascimento = New System.Windows.Forms.Label()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.txtTelefone = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtHomePage = New System.Windows.Forms.TextBox()
        Me.dtpDataNascimento = New System.Windows.Forms.DateTimePicker()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbNome
        '
        Me.lbNome.AutoSize = True
        Me.lbNome.Location = New System.Drawing.Point(24, 34)
        Me.lbNome.Name = "lbNome"
        Me.lbNome.Size = New System.Drawing.Size(49, 17)
        Me.lbNome.TabIndex = 0
        Me.lbNome.Text = "Nome:"
        '
        'lbTelefone
        '
        Me.lbTelefone.AutoSize = True
        Me.lbTelefone.Location = New System.Drawing.Point(24, 71)
        Me.lbTelefone.Name = "lbTelefone"
        Me.lbTelefone.Size = New System.Drawing.Size(68, 17)
        Me.lbTelefone.TabIndex = 1
        Me.lbTelefone.Text = "Telefone:"
        '
        'lbEmail
        '
        Me.lbEmail.AutoSize = True
        Me.lbEmail.Location = New System.Drawing.Point(24, 106)
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.Size = New System.Drawing.Size(51, 17)
        Me.lbEmail.TabIndex = 2
        Me.lbEmail.Text = "E-mail:"
        '
        'lbHomePage
        '
        Me.lbHomePage.AutoSize = True
        Me.lbHomePage.Location = New System.Drawing.Point(24, 144)
        Me.lbHomePage.Name = "lbHomePage"
        Me.lbHomePage.Size = New System.Drawing.Size(86, 17)
        Me.lbHomePage.TabIndex = 3
        Me.lbHomePage.Text = "Home Page:"
        '
        'lbDataNascimento
        '
        Me.lbDataNascimento.AutoSize = True
        Me.lbDataNascimento.Location = New System.Drawing.Point(24, 178)
        Me.lbDataNascimento.Name = "lbDataNascimento"
        Me.lbDataNascimento.Size = New System.Drawing.Size(140, 17)
        Me.lbDataNascimento.TabIndex = 4
        Me.lbDataNascimento.Text = "Data de Nascimento:"
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(181, 29)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(282, 22)
        Me.txtNome.TabIndex = 5
        '
        'txtTelefone
        '
        Me.txtTelefone.Location = New System.Drawing.Point(181, 66)
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Size = New System.Drawing.Size(282, 22)
        Me.txtTelefone.TabIndex = 6
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(181, 101)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(282, 22)
        Me.txtEmail.TabIndex = 7
        '
        'txtHomePage
        '
        Me.txtHomePage.Location = New System.Drawing.Point(181, 139)
        Me.txtHomePage.Name = "txtHomePage"
        Me.txtHomePage.Size = New System.Drawing.Size(282, 22)
        Me.txtHomePage.TabIndex = 8
        '
        'dtpDataNascimento
        '
        Me.dtpDataNascimento.Location = New System.Drawing.Point(181, 178)
        Me.dtpDataNascimento.Name = "dtpDataNascimento"
        Me.dtpDataNascimento.Size = New System.Drawing.Size(282, 22)
        Me.dtpDataNascimento.TabIndex = 9
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(327, 221)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(136, 38)
        Me.btnSair.TabIndex = 10
        Me.btnSair.Text = "Sair"
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(27, 221)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(136, 38)
        Me.btnSalvar.TabIndex = 11
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.UseVisualStyleBackColor = True
        '
        'frmDetalheContato
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 279)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.dtpDataNascimento)
        Me.Controls.Add(Me.txtHomePage)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtTelefone)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.lbDataNascimento)
        Me.Controls.Add(Me.lbHomePage)
        Me.Controls.Add(Me.lbEmail)
        Me.Controls.Add(Me.lbTelefone)
        Me.Controls.Add(Me.lbNome)
        Me.Name = "frmDetalheContato"
        Me.Text = "Detalhes do Contato"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbNome As System.Windows.Forms.Label
    Friend WithEvents lbTelefone As System.Windows.Forms.Label
    Friend WithEvents lbEmail As System.Windows.Forms.Label
    Friend WithEvents lbHomePage As System.Windows.Forms.Label
    Friend WithEvents lbDataNascimento As System.Windows.Forms.Label
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents txtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtHomePage As System.Windows.Forms.TextBox
    Friend WithEvents dtpDataNascimento As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
End Class
