''' <summary>
''' Showing ActualizaS.Form2 must leave TextBox1 read-only and multiline, with text opening on a
''' heading, holding a tab-separated sample row and ending on a fixed phrase.
''' </summary>
Public Class Form2Tests
    <Fact>
    Public Sub LoadFillsTheInstructions()
        Using form As New ActualizaS.Form2()
            ' Show raises the form's Load event before TextBox1 is read.
            form.Show()
            Dim text As String = form.TextBox1.Text
            Assert.StartsWith("Como utilizar el programa?" & vbCrLf & vbCrLf, text)
            ' The surrounding vbCrLf pairs make the sample row match only as a whole line.
            Assert.Contains(vbCrLf & "11111111-1" & vbTab & "1" & vbTab & "126465" & vbTab & "9242" & vbCrLf, text)
            Assert.EndsWith("problemas de idioma con el pc.", text)
            Assert.True(form.TextBox1.ReadOnly)
            Assert.True(form.TextBox1.Multiline)
        End Using
    End Sub
End Class
