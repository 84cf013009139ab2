''' <summary>
''' Runs a two-operand integer calculator form. Each operation button relabels the input and result
''' captions, converts both text boxes to Integer and shows what Calculadora returns, and any
''' failure is reported in a message box. The key filters accept only typed digits and Backspace.
''' The clear button empties the form's text boxes, hides the captions again and returns focus to
''' the first operand.
''' </summary>
Public Class Form1


    Private Sub btnSomar_Click(sender As Object, e As EventArgs) Handles btnSomar.Click
        Try
            Rotulos("+")
            ' Empty text, pasted non-digits or values above Integer.MaxValue throw here and land
            ' in the catch below.
            Dim Parcela1 As Integer = Convert.ToInt32(txtNumero1.Text)
            Dim Parcela2 As Integer = Convert.ToInt32(txtNumero2.Text)

            txtResultado.Text = Calculadora.Somar(Parcela1, Parcela2)


        Catch ex As Exception
            ' Any exception from the conversion or from Calculadora ends up here. The captions set
            ' by Rotulos stay visible, and the result box keeps its previous text because the
            ' assignment never ran.
            MessageBox.Show("Erro : " & ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSubtrair_Click(sender As Object, e As EventArgs) Handles btnSubtrair.Click
        Try
            Rotulos("-")
            Dim Minuendo As Integer = Convert.ToInt32(txtNumero1.Text)
            Dim Subtraendo As Integer = Convert.ToInt32(txtNumero2.Text)
            txtResultado.Text = Calculadora.Subtrair(Minuendo, Subtraendo)
        Catch ex As Exception
            MessageBox.Show("Erro : " & ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnLimpar_Click(sender As Object, e As EventArgs) Handles btnLimpar.Click
        limpa(Me)
        OcultaRotulos()
        txtNumero1.Focus()
    End Sub

    Private Sub limpa(ByVal controle As Control)
        ' Only the form's direct children are walked, so text boxes nested inside panels or group
        ' boxes are left untouched.
        For Each controle In Me.Controls
            If TypeOf (controle) Is TextBox Then
                controle.Text = Nothing
            End If
        Next
    End Sub

    Private Sub txtNumero1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumero1.KeyPress
        ' Setting Handled drops the keystroke, and letting Backspace through keeps deletion
        ' working.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtNumero2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumero2.KeyPress
        ' Same filter as the first operand box.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A flag other than "+" or "-" leaves the caption texts unchanged but still makes all three
    ''' labels visible.
    ''' </summary>
    Private Sub Rotulos(ByVal flag As String)

        If flag = "-" Then
            lblNum1.Text = "Minuendo"
            lblNum2.Text = "Subtraendo"
            lblResultado.Text = "DIFERENÇA"
        End If

        If flag = "+" Then
            lblNum1.Text = "Parcela 1"
            lblNum2.Text = "Parcela 2"
            lblResultado.Text = "SOMA"
        End If

        lblNum1.Visible = True
        lblNum2.Visible = True
        lblResultado.Visible = True
    End Sub


    Private Sub OcultaRotulos()
        lblNum1.Visible = False
        lblNum2.Visible = False
        lblResultado.Visible = False
    End Sub

End Class
