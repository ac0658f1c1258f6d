''' <summary>
''' Plays the real Form1 as a player does: types the symbols and clicks its buttons, found by name.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts with its own
    ''' freshly opened form and an empty message list.
    ''' </summary>
    ReadOnly jogo As New Form1()
    ''' <summary>
    ''' Holds the text of each message box that Jogar closes, in order. Tests compare the whole
    ''' list, so any extra box makes them fail.
    ''' </summary>
    ReadOnly mensagens As New List(Of String)

    Public Sub New()
        ' PerformClick raises Click only when the button can be selected, which needs a visible
        ' form. This is also why clicks on disabled cells or buttons do nothing.
        jogo.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        jogo.Dispose()
    End Sub

    Function Controle(Of T As Control)(nome As String) As T
        ' Searches nested containers too. If no control has the name, indexing the empty result
        ' throws.
        Return CType(jogo.Controls.Find(nome, True)(0), T)
    End Function

    Function Casas() As IEnumerable(Of Button)
        ' The theory data treats these nine cells as a 3x3 grid numbered row by row, with 1 to 3
        ' on top.
        Return Enumerable.Range(1, 9).Select(Function(i) Controle(Of Button)("btn" & i))
    End Function

    Sub Confirmar()
        ' Player 1 is X and player 2 is O, so later checks for "X" mean it was player 1's turn.
        Controle(Of TextBox)("J1").Text = "X"
        Controle(Of TextBox)("J2").Text = "O"
        Controle(Of Button)("btnConfirmar").PerformClick()
    End Sub

    Sub Iniciar()
        ' Has an effect only after Confirmar, because the button stays disabled until then.
        Controle(Of Button)("btniniciar").PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks the cells in order. A message box is modal, so a timer ticking in its loop notes its
    ''' text and closes it.
    ''' </summary>
    Sub Jogar(casasClicadas As String)
        ' A Windows Forms timer ticks on the UI thread, so it runs inside the message loop of the
        ' modal box.
        Dim relogio As New Timer With {.Interval = 50}
        AddHandler relogio.Tick,
            Sub()
                ' Every open form except the game is treated as a message box. ToList copies the
                ' set first, because Close changes OpenForms.
                For Each caixa In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot jogo).ToList()
                    ' Reads a non-public field of the box by reflection. If the field is absent,
                    ' GetValue is called on Nothing and the test throws.
                    mensagens.Add(CStr(caixa.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(caixa)))
                    caixa.Close()
                Next
            End Sub
        relogio.Start()
        ' Each click runs synchronously. A click that ends the game returns only after the timer
        ' has closed the box.
        For Each casa In casasClicadas.Split(" "c)
            Controle(Of Button)("btn" & casa).PerformClick()
        Next
        ' Stops the timer before a later Jogar call creates another one.
        relogio.Dispose()
    End Sub

    Sub TabuleiroVazioETravado()
        Assert.All(Casas(), Sub(c) Assert.Equal("", c.Text))
        Assert.All(Casas(), Sub(c) Assert.False(c.Enabled))
    End Sub

    <Fact>
    Sub Abre_com_o_tabuleiro_travado()
        Assert.True(Controle(Of Button)("btnConfirmar").Enabled)
        Assert.False(Controle(Of Button)("btniniciar").Enabled)
        Assert.False(Controle(Of Button)("btnlimpar").Enabled)
        TabuleiroVazioETravado()
    End Sub

    <Fact>
    Sub Confirmar_fixa_os_simbolos()
        Confirmar()
        Assert.True(Controle(Of TextBox)("J1").ReadOnly)
        Assert.True(Controle(Of TextBox)("J2").ReadOnly)
        Assert.True(Controle(Of Button)("btniniciar").Enabled)
        Assert.True(Controle(Of Button)("btnlimpar").Enabled)
        Assert.False(Controle(Of Button)("btnConfirmar").Enabled)
    End Sub

    <Theory>
    <InlineData("", "O")>
    <InlineData("X", "")>
    <InlineData("X", "X")>
    Sub Confirmar_recusa_simbolo_vazio_ou_repetido(simbolo1 As String, simbolo2 As String)
        Controle(Of TextBox)("J1").Text = simbolo1
        Controle(Of TextBox)("J2").Text = simbolo2
        Controle(Of Button)("btnConfirmar").PerformClick()
        Assert.False(Controle(Of TextBox)("J1").ReadOnly)
        Assert.False(Controle(Of Button)("btniniciar").Enabled)
    End Sub

    <Fact>
    Sub Iniciar_abre_o_tabuleiro()
        Confirmar()
        Iniciar()
        Assert.All(Casas(), Sub(c) Assert.True(c.Enabled))
    End Sub

    <Fact>
    Sub Iniciar_durante_o_jogo_recomeca_com_o_tabuleiro_vazio()
        Confirmar()
        Iniciar()
        ' X takes 1 and O takes 2. After the restart, cell 3 gets X, so Iniciar also hands the
        ' turn back to player 1.
        Jogar("1 2")
        Iniciar()
        Assert.All(Casas(), Sub(c) Assert.Equal("", c.Text))
        Jogar("3")
        Assert.Equal("X", Controle(Of Button)("btn3").Text)
    End Sub

    <Fact>
    Sub Cada_clique_marca_o_jogador_da_vez_uma_vez()
        Confirmar()
        Iniciar()
        ' The second click on 5 hits a disabled cell and is ignored, so the turn does not pass and
        ' cell 1 gets O.
        Jogar("5 5 1")
        Assert.Equal("X", Controle(Of Button)("btn5").Text)
        Assert.False(Controle(Of Button)("btn5").Enabled)
        Assert.Equal("O", Controle(Of Button)("btn1").Text)
    End Sub

    <Theory>
    <InlineData("1 4 2 5 3", "O jogador 1 venceu!")>
    <InlineData("1 3 4 5 2 7", "O jogador 2 venceu!")>
    Sub Vitoria_e_anunciada_e_o_tabuleiro_travado(casasClicadas As String, mensagem As String)
        Confirmar()
        Iniciar()
        ' With "1 3 4 5 2 7", X holds 1, 4 and 2 while O completes the diagonal 3-5-7 on the sixth
        ' click.
        Jogar(casasClicadas)
        Assert.Equal({mensagem}, mensagens)
        TabuleiroVazioETravado()
    End Sub

    <Fact>
    Sub Tabuleiro_cheio_sem_linha_da_velha()
        Confirmar()
        Iniciar()
        ' X ends on 1, 3, 4, 8 and 9 and O on 2, 5, 6 and 7. Neither player has three in a line.
        Jogar("1 2 3 5 4 6 8 7 9")
        Assert.Equal({"Deu velha!!!"}, mensagens)
        TabuleiroVazioETravado()
    End Sub

    <Fact>
    Sub Limpar_apaga_e_trava_e_o_jogador_1_recomeca()
        Confirmar()
        Iniciar()
        Jogar("1")
        ' Clears the board while O is to move. The X on cell 2 shows that the next game starts
        ' with player 1.
        Controle(Of Button)("btnlimpar").PerformClick()
        TabuleiroVazioETravado()
        Iniciar()
        Jogar("2")
        Assert.Equal("X", Controle(Of Button)("btn2").Text)
    End Sub

    <Fact>
    Sub Sair_fecha_a_janela()
        Controle(Of Button)("btnsair").PerformClick()
        ' Closing a non-modal form that has been shown also disposes it.
        Assert.True(jogo.IsDisposed)
    End Sub

    ''' <summary>
    ''' Each line is won by player 1, then, in the next round, by player 2; the other three cells
    ''' hold no line.
    ''' </summary>
    <Theory>
    <InlineData("1 2 3", "4 5 7")>
    <InlineData("4 5 6", "1 2 7")>
    <InlineData("7 8 9", "1 2 4")>
    <InlineData("1 4 7", "2 3 5")>
    <InlineData("2 5 8", "1 3 4")>
    <InlineData("3 6 9", "1 2 4")>
    <InlineData("1 5 9", "2 3 4")>
    <InlineData("3 5 7", "1 2 4")>
    Sub Cada_linha_vence(linha As String, outras As String)
        Dim l = linha.Split(" "c), o = outras.Split(" "c)
        Confirmar()
        Iniciar()
        ' Player 1 takes the line cells on clicks 1, 3 and 5, so o(2) is not used in this round.
        Jogar(String.Join(" ", l(0), o(0), l(1), o(1), l(2)))
        Iniciar()
        ' Player 1 now opens on the other cells, so player 2 completes the line on the sixth
        ' click.
        Jogar(String.Join(" ", o(0), l(0), o(1), l(1), o(2), l(2)))
        Assert.Equal({"O jogador 1 venceu!", "O jogador 2 venceu!"}, mensagens)
    End Sub

    <Fact>
    Sub Vitoria_na_nona_marca_nao_da_velha()
        Confirmar()
        Iniciar()
        ' The ninth click, on 5, fills the board and completes 4-5-6 for X. Only the victory
        ' message should appear.
        Jogar("2 1 7 3 4 8 6 9 5")
        Assert.Equal({"O jogador 1 venceu!"}, mensagens)
    End Sub
End Class
