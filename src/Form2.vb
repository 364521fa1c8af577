''' <summary>
''' Shows a read-only style help screen: when the form loads it fills TextBox1 with Spanish
''' instructions on preparing the query file, running an update, reading the results file and using
''' the year and web-page-message options.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Builds the whole help text as one concatenated string each time the form loads, replacing
    ''' whatever TextBox1 held before. It shows two correct example rows with four tab-separated
    ''' fields and one wrong row with dots and dollar signs. It also tells the user that results go
    ''' to ActualizaS.txt on the desktop as rut;status lines. To edit the help, change this
    ''' concatenation and keep a vbNewLine at every line end.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' vbTab puts real tabs in the example lines so they show the exact tab-separated layout
        ' of RUT, bracket, income and contribution. vbNewLine is CR+LF, which a multiline TextBox
        ' needs to break lines.
        Me.TextBox1.Text = "Como utilizar el programa?" & vbNewLine & vbNewLine _
            & "1.-Debe cargar un archivo de consultas." & vbNewLine _
            & "2.-Ingrese sus datos de acceso." & vbNewLine _
            & "3.-Apretar botón actualizar." & vbNewLine & vbNewLine & "Como crear archivo para consultas?" & vbNewLine & vbNewLine _
            & "1.-Los archivos para consultas deben ser archivos de texto." & vbNewLine _
            & "2.-En cada linea debe ir RUT" & vbTab & "TRAMO" & vbTab & "RENTA" & vbTab & "VALOR COTIZACION" & vbNewLine _
            & "separados por tabulador." & vbNewLine & vbTab & "Ejemplo:" & vbNewLine & "11111111-1" & vbTab & "1" & vbTab & "126465" & vbTab & "9242" & vbNewLine _
            & "22222222-2" & vbTab & "1" & vbTab & "198802" & vbTab & "9242" & vbNewLine _
            & "3.-Se pueden crear archivos en excel y guardarlos como texto (txt) en la opción GUARDAR COMO." & vbNewLine _
            & "4.-No incluir punto(.), pesos($) u otro signo en los datos, solo se permite el uso del guión en el rut." & vbNewLine _
            & vbTab & "Esto estaría mal" & vbNewLine & "11.111.111-1" & vbTab & "1" & vbTab & "$126.465" & vbTab & "$9.242" & vbNewLine _
            & vbNewLine & "como veo los resultados de la actualización?" & vbNewLine & vbNewLine _
            & "1.-El programa genera un archivo de texto de nombre ActualizaS.txt que quedara en el escritorio de su pc." & vbNewLine _
            & "2.-El archivo consta de 2 columnas separadas por ; en la primera columna va el rut y en la segunda el estado " _
            & "de la actualización." & vbNewLine & vbNewLine & "Definir tramos que usa la aplicación?" & vbNewLine & vbNewLine _
            & "1.-La aplicación usa los tramos vigentes a según el año que se escoja." & vbNewLine & vbNewLine _
            & "Para que sirve la opción Mensaje de página web." & vbNewLine & vbNewLine _
            & "1.-Esta opción permite ajustar la aplicación en auqellos casos que haya problemas de idioma con el pc."
    End Sub
End Class
