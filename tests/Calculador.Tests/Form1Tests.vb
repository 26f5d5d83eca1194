''' <summary>
''' Drives Form1 as a user does: two numbers in the boxes, a click, the text in Result.
''' </summary>
Public Class Form1Tests
    <Theory>
    <InlineData("suma", "10")>
    <InlineData("resta", "6")>
    <InlineData("multiplicacion", "16")>
    <InlineData("division", "4")>
    Public Sub EachButtonShowsItsResult(boton As String, esperado As String)
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox1").Text = "8"
            form.Controls("TextBox2").Text = "2"
            DirectCast(form.Controls(boton), Button).PerformClick()
            Assert.Equal(esperado, form.Controls("Result").Text)
        End Using
    End Sub

    <Theory>
    <InlineData("suma", "")>
    <InlineData("resta", "abc")>
    <InlineData("multiplicacion", "1e999")>
    <InlineData("division", "")>
    Public Sub BadNumberShowsAnErrorInResult(boton As String, numero2 As String)
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox1").Text = "8"
            form.Controls("TextBox2").Text = numero2
            DirectCast(form.Controls(boton), Button).PerformClick()
            Assert.Equal("Número no válido", form.Controls("Result").Text)
        End Using
    End Sub
End Class
