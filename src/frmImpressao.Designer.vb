<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImpressao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtImpressao = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtImpressao
        '
        Me.txtImpressao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtImpressao.Enabled = False
        Me.txtImpressao.Location = New System.Drawing.Point(0, 0)
        Me.txtImpressao.Multiline = True
        Me.txtImpressao.Name = "txtImpressao"
        Me.txtImpressao.Size = New System.Drawing.Size(443, 382)
        Me.txtImpressao.TabIndex = 0
        '
        'frmImpressao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 382)
        Me.Controls.Add(Me.txtImpressao)
        Me.Name = "frmImpressao"
        Me.Text = "Impressão"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtImpressao As System.Windows.Forms.TextBox
End Class
