Public Class frmImpressao

    ''' <summary>
    ''' The text is set only after InitializeComponent has created the text box.
    ''' </summary>
    Public Sub New(ByVal strTextoImpresso As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.txtImpressao.Text = strTextoImpresso

    End Sub


End Class
