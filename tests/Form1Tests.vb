' Form1's jobs, run as the program joins them: the form shown (buttons only click on a shown
' form, hence a display, under Xvfb), its boxes filled and its buttons clicked.
Public Class Form1Tests

    ''' <summary>
    ''' The caller owns the returned form and must dispose of it, which each test does through a
    ''' Using block.
    ''' </summary>
    Private Function FormAberto() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' The second case pushes the result below zero, so "-30" checks that negative differences
    ''' reach the result box with their sign.
    ''' </summary>
    <Theory>
    <InlineData("123", "+", "45", "168", "Parcela 1", "Parcela 2", "SOMA")>
    <InlineData("50", "-", "80", "-30", "Minuendo", "Subtraendo", "DIFERENÇA")>
    Public Sub BotaoDaOperacaoMostraOResultadoEOsRotulos(ByVal numero1 As String, ByVal operacao As String, ByVal numero2 As String,
                                                         ByVal resultado As String, ParamArray rotulos As String())
        Using form = FormAberto()
            form.txtNumero1.Text = numero1
            form.txtNumero2.Text = numero2
            ' Controls holds only the form's direct children, and Single throws unless exactly one
            ' button there carries the operation's text.
            form.Controls.OfType(Of Button)().Single(Function(botao) botao.Text = operacao).PerformClick()
            Assert.Equal(resultado, form.txtResultado.Text)
            ' The labels are compared in order: first number, second number, then result.
            Assert.Equal(rotulos, {form.lblNum1.Text, form.lblNum2.Text, form.lblResultado.Text})
        End Using
    End Sub

    <Fact>
    Public Sub LimpaEsvaziaAsCaixasEOcultaOsRotulos()
        Using form = FormAberto()
            form.txtNumero1.Text = "1"
            form.txtNumero2.Text = "2"
            form.btnSomar.PerformClick()
            ' Proving the result label is visible first shows that Limpar really has something to
            ' hide.
            Assert.True(form.lblResultado.Visible)
            form.btnLimpar.PerformClick()
            Assert.Equal({"", "", ""}, {form.txtNumero1.Text, form.txtNumero2.Text, form.txtResultado.Text})
            Assert.Equal({False, False, False}, {form.lblNum1.Visible, form.lblNum2.Visible, form.lblResultado.Visible})
        End Using
    End Sub

    <Fact>
    Public Sub CaixasDeNumeroAceitamSoDigitosEBackspace()
        ' The form is never shown here, because raising KeyPress directly does not depend on the
        ' form being visible.
        Using form As New Form1()
            For Each caixa In {form.txtNumero1, form.txtNumero2}
                Assert.False(Recusada(caixa, "7"c))
                Assert.False(Recusada(caixa, ControlChars.Back))
                Assert.True(Recusada(caixa, "a"c))
            Next
        End Using
    End Sub

    ' Raises the box's own KeyPress, which reaches the form's handler; True when it refuses the key.
    Private Function Recusada(ByVal caixa As TextBox, ByVal tecla As Char) As Boolean
        Dim e As New KeyPressEventArgs(tecla)
        ' OnKeyPress is protected on Control, so reflection calls it; it raises the box's KeyPress
        ' event to every subscribed handler.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caixa, {e})
        Return e.Handled
    End Function

    <Fact>
    Public Sub SomaForaDoIntegerLancaOverflow()
        ' Integer.MaxValue + 1 is 2147483648, one past the Integer range, so the test expects an
        ' exception rather than a wrapped result.
        Assert.Throws(Of OverflowException)(Function() Calculadora.Somar(Integer.MaxValue, 1))
    End Sub

    <Fact>
    Public Sub AplicacaoFazDoForm1OFormularioPrincipal()
        Dim app As New VB_NET_TestesUnitarios.My.MyApplication()
        ' OnCreateMainForm is protected, so reflection calls it to assign MainForm without
        ' starting the application.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Assert.IsType(Of Form1)(app.ApplicationContext.MainForm)
    End Sub

End Class
