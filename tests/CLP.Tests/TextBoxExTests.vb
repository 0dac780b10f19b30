' The record forms' text boxes (CLPTextBox.TextBoxEx) on a shown form: what each CbTipoTexto lets the user
' type (a numeric type filters the keys of a box with a format), how CbFormat shows the value once the box is left (a number's format where the
' type too admits only figures: a box of any text hands the code what was typed), and what validar() reports to NEGFichas.GrabarDatos.
Public Class TextBoxExTests

    ' Typing goes to the box as WM_CHAR messages, as the keyboard delivers them.
    Private Class CajaTexto
        Inherits CLPTextBox.TextBoxEx

        Public Sub Escribir(ByVal texto As String)
            For Each c As Char In texto
                Dim m As Message = Message.Create(Me.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)
                Me.WndProc(m)
            Next
        End Sub

        ''' <summary>The numeric keypad's decimal key: its key down, then the point it writes.</summary>
        Public Sub TeclaDecimal()
            Dim m As Message = Message.Create(Me.Handle, &H100, New IntPtr(Keys.Decimal), IntPtr.Zero)
            Me.WndProc(m)
            m = Message.Create(Me.Handle, &H102, New IntPtr(AscW("."c)), IntPtr.Zero)
            Me.WndProc(m)
        End Sub
    End Class

    Private Shared Function Ficha(ByVal ParamArray controles() As Control) As Form
        Dim f As New Form
        f.Controls.AddRange(controles)
        f.Show()
        controles(0).Focus()
        Application.DoEvents()
        Return f
    End Function

    <Theory>
    <InlineData(CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Decimal, "12a,5b", "12,5")>
    <InlineData(CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Decimal, "-3,7.5", "-3,75")>
    <InlineData(CLPTextBox.TipTexto.Entero, CLPTextBox.tbFormats.Ninguno, "-1a2,3", "-123")>
    <InlineData(CLPTextBox.TipTexto.SoloNumeros, CLPTextBox.tbFormats.Ninguno, "-12x", "12")>
    <InlineData(CLPTextBox.TipTexto.Mayusculas, CLPTextBox.tbFormats.Ninguno, "pérez 1", "PÉREZ 1")>
    <InlineData(CLPTextBox.TipTexto.SoloLetras, CLPTextBox.tbFormats.Ninguno, "ab1 c", "ab c")>
    <InlineData(CLPTextBox.TipTexto.Normal, CLPTextBox.tbFormats.Ninguno, "a1,'x", "a1,'x")>
    <InlineData(CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Ninguno, "Modelo 1", "Modelo 1")>
    <InlineData(CLPTextBox.TipTexto.Dirección_WEB, CLPTextBox.tbFormats.Ninguno, "Llamar antes", "Llamar antes")>
    Public Sub LaCajaAdmiteLoQueDiceSuTipo(ByVal tipo As CLPTextBox.TipTexto, ByVal formato As CLPTextBox.tbFormats, ByVal tecleado As String, ByVal esperado As String)
        Dim caja As New CajaTexto With {.CbTipoTexto = tipo, .CbFormat = formato, .CbDecSeparator = ","c}
        Using f As Form = Ficha(caja)
            caja.Escribir(tecleado)
            Assert.Equal(esperado, caja.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(CLPTextBox.tbFormats.Moneda, 2, "1234,5", "1.234,50")>
    <InlineData(CLPTextBox.tbFormats.Decimales, 4, "-0,5", "-0,5000")>
    <InlineData(CLPTextBox.tbFormats.Numeric_Sin_Puntos, 2, "1234,5", "1234,50")>
    <InlineData(CLPTextBox.tbFormats.Entero, 2, "1234,84", "1234,84")>
    <InlineData(CLPTextBox.tbFormats.Fecha, 2, "15122026", "15/12/2026")>
    <InlineData(CLPTextBox.tbFormats.CodigoPostal, 2, "8001", "08001")>
    <InlineData(CLPTextBox.tbFormats.Ninguno, 2, "1234,5", "1234,5")>
    Public Sub AlSalirLaCajaMuestraElValorConSuFormato(ByVal formato As CLPTextBox.tbFormats, ByVal decimales As Byte, ByVal tecleado As String, ByVal esperado As String)
        Dim caja As New CajaTexto With {.CbTipoTexto = CLPTextBox.TipTexto.Numerico, .CbFormat = formato, .CbDecimals = decimales, .CbDecSeparator = ","c}
        Dim siguiente As New CLPTextBox.TextBoxEx With {.Top = 30}
        Using f As Form = Ficha(caja, siguiente)
            caja.Escribir(tecleado)
            siguiente.Focus()
            Application.DoEvents()
            Assert.Same(siguiente, f.ActiveControl)
            Assert.Equal(esperado, caja.Text)
        End Using
    End Sub

    ' A record form binds each box to a column of its relation's rows by the index in its Tag; the designers put a
    ' number's type and format on boxes of text columns (a carrier's name) and a two-decimal format on integer ones, and a
    ' type of whole figures, or of letters and figures, on a line's price or discount, a FLOAT column (price list line, delivery
    ' note line, goods receipt line). An amount of
    ' 1000 or more (a salary) is shown without the thousands point, which the binding cannot read back.
    <Theory>
    <InlineData(GetType(String), CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Moneda, "Juan 1234", "Juan 1234")>
    <InlineData(GetType(Integer), CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Moneda, "100", "100")>
    <InlineData(GetType(Double), CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Moneda, "2345,67", "2345,67")>
    <InlineData(GetType(Double), CLPTextBox.TipTexto.Numeros_enteros, CLPTextBox.tbFormats.dec2enteros, "13,5", "13,5")>
    <InlineData(GetType(Double), CLPTextBox.TipTexto.Entero_Positivo, CLPTextBox.tbFormats.Porcentaje, "-0,75", "0,75")>
    <InlineData(GetType(Double), CLPTextBox.TipTexto.Alfabetico, CLPTextBox.tbFormats.Ninguno, "abc12,5", "12,5")>
    <InlineData(GetType(String), CLPTextBox.TipTexto.Alfabetico, CLPTextBox.tbFormats.Ninguno, "Aula 3", "Aula 3")>
    <InlineData(GetType(Double), CLPTextBox.TipTexto.Alfanumerico, CLPTextBox.tbFormats.Entero, "1250,5", "1250,5")>
    Public Sub LaCajaEnlazadaEscribeLoQueLeeSuColumna(ByVal tipoColumna As Type, ByVal tipo As CLPTextBox.TipTexto, ByVal formato As CLPTextBox.tbFormats, _
                                                      ByVal tecleado As String, ByVal esperado As String)
        Dim filas As New DataTable
        filas.Columns.Add("Valor", tipoColumna)
        filas.Rows.Add(filas.NewRow())
        Dim caja As New CajaTexto With {.CbTipoTexto = tipo, .CbFormat = formato, .CbDecimals = 2, .CbDecSeparator = ","c}
        Dim siguiente As New CLPTextBox.TextBoxEx With {.Top = 30}
        Using f As Form = Ficha(caja, siguiente)
            caja.DataBindings.Add("Text", filas, "Valor")
            caja.Escribir(tecleado)
            siguiente.Focus()
            Application.DoEvents()
            Assert.Same(siguiente, f.ActiveControl)
            Assert.Equal(esperado, caja.Text)
            Assert.Equal(esperado, filas.Rows(0)("Valor").ToString)
        End Using
    End Sub

    ' A point typed in a number box is the thousands point, as the box reads the figure (a delivery note line's price
    ' "1.100,00"); the comma and the numeric keypad's decimal key give the decimal comma.
    <Fact>
    Public Sub ElPuntoTecleadoEsElDeMilesYLaTeclaDecimalLaComa()
        Dim filas As New DataTable
        filas.Columns.Add("Valor", GetType(Double))
        filas.Rows.Add(filas.NewRow())
        Dim caja As New CajaTexto With {.CbTipoTexto = CLPTextBox.TipTexto.Numerico, .CbFormat = CLPTextBox.tbFormats.Moneda, .CbDecimals = 2, .CbDecSeparator = ","c}
        Dim siguiente As New CLPTextBox.TextBoxEx With {.Top = 30}
        Using f As Form = Ficha(caja, siguiente)
            caja.DataBindings.Add("Text", filas, "Valor")
            caja.Escribir("12.500,5")
            siguiente.Focus()
            Application.DoEvents()
            Assert.Equal(12500.5, CDbl(filas.Rows(0)("Valor")))
            caja.Focus()
            caja.Text = "1"
            caja.SelectionStart = 1
            caja.TeclaDecimal()
            caja.Escribir("5")
            Assert.Equal("1,5", caja.Text)
        End Using
    End Sub

    ' validar() is what GrabarDatos asks before it writes the box: False lets the field be saved (formatted), True stops it.
    <Theory>
    <InlineData(CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Moneda, False, "99,9", False, "99,90")>
    <InlineData(CLPTextBox.TipTexto.Numerico, CLPTextBox.tbFormats.Moneda, False, "9x9", True, "9x9")>
    <InlineData(CLPTextBox.TipTexto.Generico, CLPTextBox.tbFormats.Importe, False, "6280000", False, "6280000")>
    <InlineData(CLPTextBox.TipTexto.Normal, CLPTextBox.tbFormats.Fecha, False, "31/02/2026", True, "31/02/2026")>
    <InlineData(CLPTextBox.TipTexto.Normal, CLPTextBox.tbFormats.Date8Digit, False, "29,04", False, "29,04")>
    <InlineData(CLPTextBox.TipTexto.Normal, CLPTextBox.tbFormats.Email, False, "ventas.empresa.es", True, "ventas.empresa.es")>
    <InlineData(CLPTextBox.TipTexto.Normal, CLPTextBox.tbFormats.Ninguno, True, "  ", True, "  ")>
    <InlineData(CLPTextBox.TipTexto.Normal, CLPTextBox.tbFormats.Ninguno, False, "", False, "")>
    Public Sub ValidarDiceSiElValorSePuedeGrabar(ByVal tipo As CLPTextBox.TipTexto, ByVal formato As CLPTextBox.tbFormats, ByVal requerido As Boolean, _
                                                 ByVal valor As String, ByVal hayError As Boolean, ByVal textoFinal As String)
        Dim caja As New CLPTextBox.TextBoxEx With {.CbTipoTexto = tipo, .CbFormat = formato, .CbDecimals = 2, .CbDecSeparator = ","c, .CbEsRequerido = requerido}
        Using f As Form = Ficha(caja)
            caja.Text = valor
            Assert.Equal(hayError, caja.validar())
            Assert.Equal(textoFinal, caja.Text)
        End Using
    End Sub

End Class
