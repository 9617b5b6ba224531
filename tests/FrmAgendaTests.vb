Imports AgendaEletronica.Windows.VB

Public Class FrmAgendaTests
    <Fact>
    Public Sub FrmAgendaMostradoAbreALista()
        Using frm As New frmAgenda()
            frm.Show()
            Dim lista As frmLista = Assert.IsType(Of frmLista)(Assert.Single(frm.MdiChildren))
            Assert.Same(frm.Agenda, lista.Agenda)
        End Using
    End Sub
End Class
