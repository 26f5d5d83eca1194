''' <summary>
''' A calculator form that reads two numbers from TextBox1 and TextBox2 and shows in Result what a
''' new Operations.Operaciones instance returns for the clicked operation. The four button handlers
''' share the same path: read both texts, create the object, convert both texts with CDbl inside a
''' Try, then write either the returned value or a fixed error text to Result. The handlers share no
''' state beyond the controls, so clicks can come in any order.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub suma_Click(sender As Object, e As EventArgs) Handles suma.Click
        Dim numero1 As String
        Dim numero2 As String

        numero1 = TextBox1.Text
        numero2 = TextBox2.Text

        ' A fresh instance is created on every click instead of being kept in a field.
        Dim operaciones As New Operations.Operaciones()

        ' CDbl parses with the current culture's decimal separator and throws InvalidCastException
        ' on empty or non-numeric text, OverflowException past Double's range; Result then says so.
        Try
            ' Both texts are converted before suma runs, so a bad entry in either box skips the
            ' call and shows the message.
            Result.Text = operaciones.suma(CDbl(numero1), CDbl(numero2))
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Result.Text = "Número no válido"
        End Try
    End Sub

    Private Sub resta_Click(sender As Object, e As EventArgs) Handles resta.Click
        Dim numero1 As String
        Dim numero2 As String

        numero1 = TextBox1.Text
        numero2 = TextBox2.Text

        Dim operaciones As New Operations.Operaciones()

        Try
            ' TextBox1 is the first operand, so entering 10 and 4 calls resta(10, 4).
            Result.Text = operaciones.resta(CDbl(numero1), CDbl(numero2))
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Result.Text = "Número no válido"
        End Try
    End Sub

    Private Sub multiplicacion_Click(sender As Object, e As EventArgs) Handles multiplicacion.Click
        Dim numero1 As String
        Dim numero2 As String

        numero1 = TextBox1.Text
        numero2 = TextBox2.Text

        Dim operaciones As New Operations.Operaciones()

        Try
            Result.Text = operaciones.multiplicacion(CDbl(numero1), CDbl(numero2))
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Result.Text = "Número no válido"
        End Try
    End Sub

    Private Sub division_Click(sender As Object, e As EventArgs) Handles division.Click
        Dim numero1 As String
        Dim numero2 As String

        numero1 = TextBox1.Text
        numero2 = TextBox2.Text

        Dim operaciones As New Operations.Operaciones()

        Try
            ' Only the two conversion exceptions are filtered; any other exception raised inside
            ' division is not caught here.
            Result.Text = operaciones.division(CDbl(numero1), CDbl(numero2))
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Result.Text = "Número no válido"
        End Try
    End Sub

    ''' <summary>
    ''' Wired to Label1 but empty, so clicking the label has no effect.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
