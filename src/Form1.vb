''' <summary>
''' Runs a two-player tic-tac-toe game on nine buttons, btn1 to btn9, laid out row by row so that
''' btn1–btn3 form the top row, as the line checks in verificar imply. Players type their symbols
''' into J1 and J2, Confirmar locks them, and Iniciar copies them into joga1 and joga2 and opens the
''' board. Each cell click writes the current player's symbol, disables that cell, advances the
''' shared move counter contador and calls verificar. verificar ends the round on a three-in-a-row
''' or after the ninth move. limpar and desabilitar together return the board to its blank, locked
''' state between rounds.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Number of marks placed this round, from 0 to 9. Its parity picks whose turn it is, and
    ''' limpar resets it so each round opens with player 1.
    ''' </summary>
    Dim contador As Integer
    ''' <summary>
    ''' Symbol for the click being handled, set from joga1 or joga2 by each cell handler.
    ''' </summary>
    Dim guia As String
    ''' <summary>
    ''' Symbols copied from J1 and J2 when Iniciar is pressed. Cells receive these copies, while
    ''' verificar compares against the text boxes themselves.
    ''' </summary>
    Dim joga1 As String
    Dim joga2 As String


    ''' <summary>
    ''' Blanks every cell and zeroes the move counter but leaves the buttons' Enabled state alone,
    ''' so callers pair it with habilitar or desabilitar.
    ''' </summary>
    Public Sub limpar()
        contador = 0
        btn1.Text = ""
        btn2.Text = ""
        btn3.Text = ""
        btn4.Text = ""
        btn5.Text = ""
        btn6.Text = ""
        btn7.Text = ""
        btn8.Text = ""
        btn9.Text = ""
    End Sub
    Public Sub habilitar()
        btn1.Enabled = True
        btn2.Enabled = True
        btn3.Enabled = True
        btn4.Enabled = True
        btn5.Enabled = True
        btn6.Enabled = True
        btn7.Enabled = True
        btn8.Enabled = True
        btn9.Enabled = True
    End Sub
    ''' <summary>
    ''' Locks all nine cells. It is used at load and whenever a round ends, so no mark can be placed
    ''' until Iniciar is pressed.
    ''' </summary>
    Public Sub desabilitar()
        btn1.Enabled = False
        btn2.Enabled = False
        btn3.Enabled = False
        btn4.Enabled = False
        btn5.Enabled = False
        btn6.Enabled = False
        btn7.Enabled = False
        btn8.Enabled = False
        btn9.Enabled = False
    End Sub

    ''' <summary>
    ''' Captures the confirmed symbols, clears the board and opens it. This button stays enabled,
    ''' so pressing it again, after a game or during one, starts a new round.
    ''' </summary>
    Private Sub btniniciar_Click(sender As Object, e As EventArgs) Handles btniniciar.Click
        joga1 = J1.Text
        joga2 = J2.Text
        ' limpar runs before habilitar so that a restart in mid-game drops the old marks and hands
        ' the first move back to player 1.
        limpar()
        habilitar()
    End Sub

    ''' <summary>
    ''' The start state enforces the order Confirmar, then Iniciar: only Confirmar is usable and the
    ''' board is locked.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnConfirmar.Enabled = True
        btniniciar.Enabled = False
        btnlimpar.Enabled = False
        desabilitar()
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        ' Turn choice and bookkeeping match btn1_Click; only the target cell differs.
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn2.Text = guia
        btn2.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn3.Text = guia
        btn3.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn4.Text = guia
        btn4.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn5.Text = guia
        btn5.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn6.Text = guia
        btn6.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn7.Text = guia
        btn7.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn8.Text = guia
        btn8.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    ''' <summary>
    ''' Same move logic as btn1_Click, applied to the bottom-right cell.
    ''' </summary>
    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn9.Text = guia
        btn9.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

    Private Sub btnsair_Click(sender As Object, e As EventArgs) Handles btnsair.Click
        Close()
    End Sub

    ''' <summary>
    ''' Ends the current round without a result. The cells stay locked until Iniciar reopens them,
    ''' and the confirmed symbols are kept.
    ''' </summary>
    Private Sub btnlimpar_Click(sender As Object, e As EventArgs) Handles btnlimpar.Click
        limpar()
        desabilitar()
    End Sub

    ''' <summary>
    ''' Making J1 and J2 read-only keeps the symbols that verificar compares against equal to the
    ''' ones Iniciar captured. An empty or shared symbol is not confirmed, since verificar would
    ''' then find lines of blank cells or of both players' marks.
    ''' </summary>
    Private Sub btnConfirmar_Click(sender As Object, e As EventArgs) Handles btnConfirmar.Click
        If J1.Text = "" Or J2.Text = "" Or J1.Text = J2.Text Then Exit Sub
        btniniciar.Enabled = True
        btnlimpar.Enabled = True
        btnConfirmar.Enabled = False
        J1.ReadOnly = True
        J2.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Checks the eight lines in the order rows, diagonals, columns, each line once per player,
    ''' using the J1 and J2 text as the symbols. A match shows the winner, blanks the cells and
    ''' resets contador. Later checks in the same call then see only empty cells and cannot fire,
    ''' because J1 and J2 are never blank once confirmed. So a single move that completes two lines
    ''' yields one message.
    ''' </summary>
    Sub verificar()
        'HORIZONTAIS
        If btn1.Text = J1.Text And btn2.Text = J1.Text And btn3.Text = J1.Text Then
            ' Shown before the board is cleared, so the winning line is still visible behind the
            ' modal message box.
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn1.Text = J2.Text And btn2.Text = J2.Text And btn3.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If
        If btn4.Text = J1.Text And btn5.Text = J1.Text And btn6.Text = J1.Text Then
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn4.Text = J2.Text And btn5.Text = J2.Text And btn6.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If
        If btn7.Text = J1.Text And btn8.Text = J1.Text And btn9.Text = J1.Text Then
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn7.Text = J2.Text And btn8.Text = J2.Text And btn9.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If

        'DIAGONAIS
        If btn1.Text = J1.Text And btn5.Text = J1.Text And btn9.Text = J1.Text Then
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn1.Text = J2.Text And btn5.Text = J2.Text And btn9.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If
        If btn3.Text = J1.Text And btn5.Text = J1.Text And btn7.Text = J1.Text Then
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn3.Text = J2.Text And btn5.Text = J2.Text And btn7.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If

        'VERTICAIS
        If btn1.Text = J1.Text And btn4.Text = J1.Text And btn7.Text = J1.Text Then
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn1.Text = J2.Text And btn4.Text = J2.Text And btn7.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If
        If btn2.Text = J1.Text And btn5.Text = J1.Text And btn8.Text = J1.Text Then
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn2.Text = J2.Text And btn5.Text = J2.Text And btn8.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If
        If btn3.Text = J1.Text And btn6.Text = J1.Text And btn9.Text = J1.Text Then
            MessageBox.Show("O jogador 1 venceu!")
            limpar()
            desabilitar()
        End If
        If btn3.Text = J2.Text And btn6.Text = J2.Text And btn9.Text = J2.Text Then
            MessageBox.Show("O jogador 2 venceu!")
            limpar()
            desabilitar()
        End If
        ' Reached after every line check. A win on the ninth move has already reset contador to 0
        ' through limpar, so it is not also announced as a draw. Example: the last empty cell
        ' completes a row, contador goes from 8 to 9, the row check clears the board and zeroes
        ' the counter, and this test then fails.
        If contador = 9 Then
            MessageBox.Show("Deu velha!!!")
            limpar()
            desabilitar()
        End If
    End Sub

    ''' <summary>
    ''' An even contador gives player 1's symbol and an odd one gives player 2's. With contador at 0
    ''' the first click writes joga1, contador becomes 1, and the next click writes joga2. Disabling
    ''' the cell keeps it from being overwritten. The counter is advanced before verificar so that
    ''' the draw test counts this move.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click

        If contador Mod 2 = 0 Then
            guia = joga1
        Else
            guia = joga2
        End If
        btn1.Text = guia
        btn1.Enabled = False
        contador = contador + 1
        verificar()
    End Sub

End Class
