Imports AgendaEletronica.Object.VB
Imports AgendaEletronica.Windows.VB

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Cada trabalho da janela Lista, pelos formulários reais dentro de um frmAgenda mostrado.
''' </summary>
Public Class FrmListaTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own frmAgenda, and its Load, run by Show in Mostrar, opens the frmLista
    ''' child.
    ''' </summary>
    Private ReadOnly frm As New frmAgenda()
    Private ReadOnly objContato As New Contato("Ana", "ana@exemplo.com", "1111-2222", "ana.exemplo.com", New Date(1990, 5, 20))
    Private ReadOnly objEstabelecimento As New Estabelecimento("Padaria", "pao@exemplo.com", "3333-4444", "pao.exemplo.com", "Rua A, 10")
    ''' <summary>
    ''' Ticks every 50 ms after Responder starts it, and keeps ticking until a message box appears.
    ''' </summary>
    Private WithEvents tmrResposta As New Timer() With {.Interval = 50}
    ''' <summary>
    ''' Holds the caption of the button to click, such as Yes or No.
    ''' </summary>
    Private strResposta As String
    ''' <summary>
    ''' Holds the captured message text; Responder resets it to Nothing, so a test can tell that no
    ''' box appeared.
    ''' </summary>
    Private strPergunta As String

    Private Function Lista() As frmLista
        ' Single throws unless exactly one list child is open, so it also catches a missing or
        ' duplicated list.
        Return frm.MdiChildren.OfType(Of frmLista)().Single()
    End Function

    Private Function Controle(Of T As Control)(ByVal frmDono As Form, ByVal strNome As String) As T
        ' The search includes nested controls, and Single fails if the name is missing or used
        ' twice.
        Return CType(frmDono.Controls.Find(strNome, True).Single(), T)
    End Function

    Private Sub Clicar(ByVal frmDono As Form, ByVal strNome As String)
        Controle(Of Button)(frmDono, strNome).PerformClick()
    End Sub

    Private Sub Mostrar(ByVal ParamArray itens As ItemAgenda())
        For Each objItemAgenda In itens
            frm.Agenda.CadastrarItem(objItemAgenda)
        Next
        ' Items are added before Show, so the list opens over an agenda that already holds them.
        frm.Show()
        ' Processes pending window messages, so the form and its child have loaded before the test
        ' goes on.
        Application.DoEvents()
    End Sub

    Private Sub Selecionar(ByVal objItemAgenda As ItemAgenda)
        ' Selects the object in the bound ListBox, as a user click would, for the buttons that act
        ' on the selection.
        Controle(Of ListBox)(Lista(), "lbDados").SelectedItem = objItemAgenda
    End Sub

    Private Function NomesNaLista() As String()
        Dim lbDados = Controle(Of ListBox)(Lista(), "lbDados")
        ' GetItemText gives the text the ListBox shows for each item, so tests check what the user
        ' sees.
        Return lbDados.Items.Cast(Of Object)().Select(Function(item) lbDados.GetItemText(item)).ToArray()
    End Function

    Private Function Aberto(Of T As Form)() As T
        Dim frmFilho As T = frm.MdiChildren.OfType(Of T)().Single()
        ' Besides finding exactly one form of type T, this checks that it was opened as an MDI
        ' child of frm.
        Assert.Same(frm, frmFilho.MdiParent)
        Return frmFilho
    End Function

    ''' <summary>
    ''' Responde a próxima MessageBox, que no Mono é um formulário em Application.OpenForms.
    ''' </summary>
    Private Sub Responder(ByVal strBotao As String)
        strResposta = strBotao
        strPergunta = Nothing
        ' Must be called before the click that opens the box. That click blocks inside the modal
        ' box, and the timer ticks that run in its message loop are what answer it.
        tmrResposta.Start()
    End Sub

    Private Sub tmrResposta_Tick(sender As Object, e As EventArgs) Handles tmrResposta.Tick
        ' The form is matched by its type name, because Mono's message box form is not a public
        ' type.
        Dim frmMensagem = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        If frmMensagem IsNot Nothing Then
            tmrResposta.Stop()
            ' Reads the private text field of Mono's form, so a test can assert which question was
            ' asked.
            strPergunta = CStr(frmMensagem.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frmMensagem))
            ' Clicks the button whose caption equals strResposta; Single fails if no button, or
            ' more than one, has that text.
            frmMensagem.Controls.OfType(Of Button)().Single(Function(b) b.Text = strResposta).PerformClick()
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmrResposta.Dispose()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ListaMostraOsItensPeloNome()
        Mostrar(objContato, objEstabelecimento)
        Assert.Equal({"Ana", "Padaria"}, NomesNaLista())

        ' Sem MdiParent a lista se enche quando a janela é ativada. No Xvfb sem gerenciador de
        ' janelas nada ativa uma janela avulsa, então o teste a ativa como ele faria.
        Using frmAvulsa As New frmLista(frm.Agenda)
            frmAvulsa.Show()
            ' The protected OnActivated is invoked by reflection, which raises Activated as a
            ' window manager would.
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frmAvulsa, {EventArgs.Empty})
            Assert.Equal(2, Controle(Of ListBox)(frmAvulsa, "lbDados").Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CriarContatoCadastraNaAgendaENaLista()
        ' Starts with no items, so Single below shows that the save added exactly one.
        Mostrar()
        Clicar(Lista(), "btnCriarContato")
        Dim frmDetalhe = Aberto(Of frmDetalheContato)()
        Controle(Of TextBox)(frmDetalhe, "txtNome").Text = "Ana"
        Controle(Of TextBox)(frmDetalhe, "txtEmail").Text = "ana@exemplo.com"
        Controle(Of TextBox)(frmDetalhe, "txtTelefone").Text = "1111-2222"
        Controle(Of TextBox)(frmDetalhe, "txtHomePage").Text = "ana.exemplo.com"
        Controle(Of DateTimePicker)(frmDetalhe, "dtpDataNascimento").Value = New Date(1990, 5, 20)
        Clicar(frmDetalhe, "btnSalvar")
        Application.DoEvents()

        Dim objNovo = Assert.IsType(Of Contato)(Assert.Single(frm.Agenda.Itens))
        ' Comparing printed text checks every field, including the date read from the picker.
        Assert.Equal(objContato.Imprimir(), objNovo.Imprimir())
        Assert.Equal({"Ana"}, NomesNaLista())
    End Sub

    <Fact>
    Public Sub CriarEstabelecimentoCadastraNaAgendaENaLista()
        Mostrar()
        Clicar(Lista(), "btnCriarEstabelecimento")
        Dim frmDetalhe = Aberto(Of frmDetalheEstabelecimento)()
        Controle(Of TextBox)(frmDetalhe, "txtNome").Text = "Padaria"
        Controle(Of TextBox)(frmDetalhe, "txtEmail").Text = "pao@exemplo.com"
        Controle(Of TextBox)(frmDetalhe, "txtTelefone").Text = "3333-4444"
        Controle(Of TextBox)(frmDetalhe, "txtHomePage").Text = "pao.exemplo.com"
        Controle(Of TextBox)(frmDetalhe, "txtEndereco").Text = "Rua A, 10"
        Clicar(frmDetalhe, "btnSalvar")
        Application.DoEvents()

        Dim objNovo = Assert.IsType(Of Estabelecimento)(Assert.Single(frm.Agenda.Itens))
        Assert.Equal(objEstabelecimento.Imprimir(), objNovo.Imprimir())
        Assert.Equal({"Padaria"}, NomesNaLista())
    End Sub

    <Fact>
    Public Sub AlterarContatoMudaOMesmoObjeto()
        Mostrar(objContato)
        Selecionar(objContato)
        Clicar(Lista(), "btnAlterar")
        Dim frmDetalhe = Aberto(Of frmDetalheContato)()
        Assert.Equal("ana@exemplo.com", Controle(Of TextBox)(frmDetalhe, "txtEmail").Text)
        Assert.Equal(New Date(1990, 5, 20), Controle(Of DateTimePicker)(frmDetalhe, "dtpDataNascimento").Value)
        Controle(Of TextBox)(frmDetalhe, "txtNome").Text = "Beatriz"
        Clicar(frmDetalhe, "btnSalvar")
        Application.DoEvents()

        ' The same single instance shows that saving an edit changes the existing object in place
        ' instead of adding another.
        Assert.Same(objContato, Assert.Single(frm.Agenda.Itens))
        Assert.Equal("Beatriz", objContato.Nome)
        ' The new name shows in the ListBox, so the edit reaches the displayed text.
        Assert.Equal({"Beatriz"}, NomesNaLista())
    End Sub

    <Fact>
    Public Sub AlterarEstabelecimentoMudaOMesmoObjeto()
        Mostrar(objEstabelecimento)
        Selecionar(objEstabelecimento)
        Clicar(Lista(), "btnAlterar")
        Dim frmDetalhe = Aberto(Of frmDetalheEstabelecimento)()
        Assert.Equal("Rua A, 10", Controle(Of TextBox)(frmDetalhe, "txtEndereco").Text)
        Controle(Of TextBox)(frmDetalhe, "txtEndereco").Text = "Rua B, 20"
        Clicar(frmDetalhe, "btnSalvar")

        ' Checked without DoEvents, so the save has already updated the object by the time the
        ' click returns.
        Assert.Same(objEstabelecimento, Assert.Single(frm.Agenda.Itens))
        Assert.Equal("Rua B, 20", objEstabelecimento.Endereco)
    End Sub

    <Fact>
    Public Sub RemoverPerguntaESoRemoveComSim()
        Mostrar(objContato)
        Selecionar(objContato)
        Responder("No")
        Clicar(Lista(), "btnRemover")
        ' Answering No keeps the item, and strPergunta shows that the confirmation really
        ' appeared.
        Assert.Equal("Deseja realmente excluir o registro?", strPergunta)
        Assert.Same(objContato, Assert.Single(frm.Agenda.Itens))

        ' The item is selected again, so the Yes attempt acts on it whatever the first dialog did
        ' to the selection.
        Selecionar(objContato)
        Responder("Yes")
        Clicar(Lista(), "btnRemover")
        Assert.Empty(frm.Agenda.Itens)
        ' An empty list shows that the removal from the BindingList reached the ListBox.
        Assert.Empty(NomesNaLista())
    End Sub

    <Fact>
    Public Sub ImprimirMostraOTextoDoItem()
        Mostrar(objContato, objEstabelecimento)
        Selecionar(objEstabelecimento)
        Clicar(Lista(), "btnImprimir")
        ' Only the selected item's text is expected, not the whole agenda's.
        Assert.Equal(objEstabelecimento.Imprimir(), Controle(Of TextBox)(Aberto(Of frmImpressao)(), "txtImpressao").Text)
    End Sub

    <Fact>
    Public Sub ImprimirListaMostraAAgenda()
        Mostrar(objContato, objEstabelecimento)
        Clicar(Lista(), "btnImprimirLista")
        ' The print window shows the whole agenda's joined text, with no selection made.
        Assert.Equal(frm.Agenda.Imprimir(), Controle(Of TextBox)(Aberto(Of frmImpressao)(), "txtImpressao").Text)
    End Sub

    <Fact>
    Public Sub SemSelecaoNadaAbreNemMuda()
        Mostrar()
        ' Yes is set up in advance, so any confirmation would be answered and recorded.
        ' strPergunta staying Nothing shows that none appeared.
        Responder("Yes")
        Clicar(Lista(), "btnAlterar")
        Clicar(Lista(), "btnRemover")
        Clicar(Lista(), "btnImprimir")
        Assert.Null(strPergunta)
        ' Only the list is open, so none of the three buttons opened a window.
        Assert.Same(Lista(), Assert.Single(frm.MdiChildren))
        Assert.Empty(frm.Agenda.Itens)
    End Sub
End Class
