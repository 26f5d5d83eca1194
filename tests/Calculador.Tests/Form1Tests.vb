''' <summary>
''' Drives Form1 as a user does: two numbers in the boxes, a click, the text in Result.
''' </summary>
Public Class Form1Tests
    <Theory>
    <InlineData("suma", "2", "10")>
    <InlineData("resta", "2", "6")>
    <InlineData("multiplicacion", "2", "16")>
    <InlineData("division", "2", "4")>
    <InlineData("suma", "", "Número no válido")>
    <InlineData("resta", "abc", "Número no válido")>
    <InlineData("multiplicacion", "1e999", "Número no válido")>
    <InlineData("division", "", "Número no válido")>
    Public Sub EachButtonShowsItsResult(boton As String, numero2 As String, esperado As String)
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox1").Text = "8"
            form.Controls("TextBox2").Text = numero2
            DirectCast(form.Controls(boton), Button).PerformClick()
            Assert.Equal(esperado, form.Controls("Result").Text)
        End Using
    End Sub
End Class
