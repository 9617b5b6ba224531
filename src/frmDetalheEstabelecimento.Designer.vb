<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetalheEstabelecimento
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
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.txtHomePage = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtTelefone = New System.Windows.Forms.TextBox()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.lbEndereco = New System.Windows.Forms.Label()
        Me.lbHomePage = New System.Windows.Forms.Label()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.lbTelefone = New System.Windows.Forms.Label()
        Me.lbNome = New System.Windows.Forms.Label()
        Me.txtEndereco = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(30, 213)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(136, 38)
        Me.btnSalvar.TabIndex = 23
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.UseVisualStyleBackColor = True
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(330, 213)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(136, 38)
        Me.btnSair.TabIndex = 22
        Me.btnSair.Text = "Sair"
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'txtHomePage
        '
        Me.txtHomePage.Location = New System.Drawing.Point(184, 131)
        Me.txtHomePage.Name = "txtHomePage"
        Me.txtHomePage.Size = New System.Drawing.Size(282, 22)
        Me.txtHomePage.TabIndex = 20
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(184, 93)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(282, 22)
        Me.txtEmail.TabIndex = 19
        '
        'txtTelefone
        '
        Me.txtTelefone.Location = New System.Drawing.Point(184, 58)
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Size = New System.Drawing.Size(282, 22)
        Me.txtTelefone.TabIndex = 18
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(184, 21)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(282, 22)
        Me.txtNome.TabIndex = 17
        '
        'lbEndereco
        '
        Me.lbEndereco.AutoSize = True
        Me.lbEndereco.Location = New System.Drawing.Point(27, 170)
        Me.lbEndereco.Name = "lbEndereco"
        Me.lbEndereco.Size = New System.Drawing.Size(73, 17)
        Me.lbEndereco.TabIndex = 16
        Me.lbEndereco.Text = "Endereço:"
        '
        'lbHomePage
        '
        Me.lbHomePage.AutoSize = True
        Me.lbHomePage.Location = New System.Drawing.Point(27, 136)
        Me.lbHomePage.Name = "lbHomePage"
        Me.lbHomePage.Size = New System.Drawing.Size(86, 17)
        Me.lbHomePage.TabIndex = 15
        Me.lbHomePage.Text = "Home Page:"
        '
        'lbEmail
        '
        Me.lbEmail.AutoSize = True
        Me.lbEmail.Location = New System.Drawing.Point(27, 98)
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.Size = New System.Drawing.Size(51, 17)
        Me.lbEmail.TabIndex = 14
        Me.lbEmail.Text = "E-mail:"
        '
        'lbTelefone
        '
        Me.lbTelefone.AutoSize = True
        Me.lbTelefone.Location = New System.Drawing.Point(27, 63)
        Me.lbTelefone.Name = "lbTelefone"
        Me.lbTelefone.Size = New System.Drawing.Size(68, 17)
        Me.lbTelefone.TabIndex = 13
        Me.lbTelefone.Text = "Telefone:"
        '
        'lbNome
        '
        Me.lbNome.AutoSize = True
        Me.lbNome.Location = New System.Drawing.Point(27, 26)
        Me.lbNome.Name = "lbNome"
        Me.lbNome.Size = New System.Drawing.Size(49, 17)
        Me.lbNome.TabIndex = 12
        Me.lbNome.Text = "Nome:"
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(184, 167)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(282, 22)
        Me.txtEndereco.TabIndex = 24
        '
        'frmDetalheEstabelecimento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 267)
        Me.Controls.Add(Me.txtEndereco)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.txtHomePage)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtTelefone)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.lbEndereco)
        Me.Controls.Add(Me.lbHomePage)
        Me.Controls.Add(Me.lbEmail)
        Me.Controls.Add(Me.lbTelefone)
        Me.Controls.Add(Me.lbNome)
        Me.Name = "frmDetalheEstabelecimento"
        Me.Text = "Detalhes do Estabelecimento"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents txtHomePage As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents lbEndereco As System.Windows.Forms.Label
    Friend WithEvents lbHomePage As System.Windows.Forms.Label
    Friend WithEvents lbEmail As System.Windows.Forms.Label
    Friend WithEvents lbTelefone As System.Windows.Forms.Label
    Friend WithEvents lbNome As System.Windows.Forms.Label

    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
End Class
