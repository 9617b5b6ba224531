<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLista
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
        Me.pLista = New System.Windows.Forms.Panel()
        Me.lbDados = New System.Windows.Forms.ListBox()
        Me.btnAlterar = New System.Windows.Forms.Button()
        Me.btnRemover = New System.Windows.Forms.Button()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.btnImprimirLista = New System.Windows.Forms.Button()
        Me.btnCriarContato = New System.Windows.Forms.Button()
        Me.btnCriarEstabelecimento = New System.Windows.Forms.Button()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.pLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'pLista
        '
        Me.pLista.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pLista.Controls.Add(Me.btnSair)
        Me.pLista.Controls.Add(Me.btnCriarEstabelecimento)
        Me.pLista.Controls.Add(Me.btnCriarContato)
        Me.pLista.Controls.Add(Me.btnImprimirLista)
        Me.pLista.Controls.Add(Me.btnImprimir)
        Me.pLista.Controls.Add(Me.btnRemover)
        Me.pLista.Controls.Add(Me.btnAlterar)
        Me.pLista.Controls.Add(Me.lbDados)
        Me.pLista.Location = New System.Drawing.Point(12, 12)
        Me.pLista.Name = "pLista"
        Me.pLista.Size = New System.Drawing.Size(589, 428)
        Me.pLista.TabIndex = 0
        '
        'lbDados
        '
        Me.lbDados.FormattingEnabled = True
        Me.lbDados.ItemHeight = 16
        Me.lbDados.Location = New System.Drawing.Point(14, 13)
        Me.lbDados.Name = "lbDados"
        Me.lbDados.Size = New System.Drawing.Size(404, 356)
        Me.lbDados.TabIndex = 1
        '
        'btnAlterar
        '
        Me.btnAlterar.Location = New System.Drawing.Point(433, 13)
        Me.btnAlterar.Name = "btnAlterar"
        Me.btnAlterar.Size = New System.Drawing.Size(136, 38)
        Me.btnAlterar.TabIndex = 2
        Me.btnAlterar.Text = "Alterar"
        Me.btnAlterar.UseVisualStyleBackColor = True
        '
        'btnRemover
        '
        Me.btnRemover.Location = New System.Drawing.Point(433, 57)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(136, 38)
        Me.btnRemover.TabIndex = 3
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(433, 101)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(136, 38)
        Me.btnImprimir.TabIndex = 4
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'btnImprimirLista
        '
        Me.btnImprimirLista.Location = New System.Drawing.Point(433, 331)
        Me.btnImprimirLista.Name = "btnImprimirLista"
        Me.btnImprimirLista.Size = New System.Drawing.Size(136, 38)
        Me.btnImprimirLista.TabIndex = 5
        Me.btnImprimirLista.Text = "Imprimir Lista"
        Me.btnImprimirLista.UseVisualStyleBackColor = True
        '
        'btnCriarContato
        '
        Me.btnCriarContato.Location = New System.Drawing.Point(14, 375)
        Me.btnCriarContato.Name = "btnCriarContato"
        Me.btnCriarContato.Size = New System.Drawing.Size(136, 38)
        Me.btnCriarContato.TabIndex = 6
        Me.btnCriarContato.Text = "Criar novo &Contato"
        Me.btnCriarContato.UseVisualStyleBackColor = True
        '
        'btnCriarEstabelecimento
        '
        Me.btnCriarEstabelecimento.Location = New System.Drawing.Point(156, 375)
        Me.btnCriarEstabelecimento.Name = "btnCriarEstabelecimento"
        Me.btnCriarEstabelecimento.Size = New System.Drawing.Size(195, 38)
        Me.btnCriarEstabelecimento.TabIndex = 7
        Me.btnCriarEstabelecimento.Text = "Criar novo &Estabelecimento"
        Me.btnCriarEstabelecimento.UseVisualStyleBackColor = True
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(433, 375)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(136, 38)
        Me.btnSair.TabIndex = 8
        Me.btnSair.Text = "&Sair"
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'frmLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 452)
        Me.Controls.Add(Me.pLista)
        Me.Name = "frmLista"
        Me.Text = "Lista"
        Me.pLista.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pLista As System.Windows.Forms.Panel
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents btnCriarEstabelecimento As System.Windows.Forms.Button
    Friend WithEvents btnCriarContato As System.Windows.Forms.Button
    Friend WithEvents btnImprimirLista As System.Windows.Forms.Button
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnRemover As System.Windows.Forms.Button
    Friend WithEvents btnAlterar As System.Windows.Forms.Button
    Friend WithEvents lbDados As System.Windows.Forms.ListBox
End Class
