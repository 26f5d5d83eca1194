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

    <Fact>
    Public Sub EmptyBoxThrowsAndResultKeepsItsText()
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox1").Text = "8"
            Assert.Throws(Of InvalidCastException)(Sub() DirectCast(form.Controls("suma"), Button).PerformClick())
            Assert.Equal("Resultado", form.Controls("Result").Text)
        End Using
    End Sub
End Class
