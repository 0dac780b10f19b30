Imports System.ComponentModel
Imports System.Globalization
Imports System.Text

''' <summary>
''' Caja de texto de las fichas: admite al escribir lo que dice CbTipoTexto, muestra el valor al salir
''' con el formato de CbFormat (CbDecimals decimales, CbDecSeparator) y pinta con BackColorDisabled y
''' ForeColorDisabled cuando está deshabilitada. CbBuscarEntidad/CbBuscarPosicion dicen qué columna de
''' qué entidad rellena la caja al buscar (NEGFichas); -1 en CbBuscarPosicion es ninguna.
''' </summary>
Public Class TextBoxEx
    Inherits System.Windows.Forms.TextBox

    Private mBuscarEntidad As String
    Private mBuscarPosicion As Integer = 0
    Private mTipoTexto As TipTexto = TipTexto.Normal
    Private mFormat As tbFormats = tbFormats.Ninguno
    Private mDecimals As Byte = 2
    Private mDecSeparator As Char = ","c
    Private mEsRequerido As Boolean = False
    Private mUserValues As String
    Private mBackColor As Color = SystemColors.Window
    Private mForeColor As Color = SystemColors.WindowText
    Private mBackColorDisabled As Color = Color.Empty
    Private mForeColorDisabled As Color = Color.Empty
    Private mTeclaDecimal As Boolean

#Region "Propiedades"
    <DefaultValue(CStr(Nothing))> _
    Public Property CbBuscarEntidad() As String
        Get
            Return mBuscarEntidad
        End Get
        Set(ByVal value As String)
            mBuscarEntidad = value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property CbBuscarPosicion() As Integer
        Get
            Return mBuscarPosicion
        End Get
        Set(ByVal value As Integer)
            mBuscarPosicion = value
        End Set
    End Property

    Public Property CbTipoTexto() As TipTexto
        Get
            Return mTipoTexto
        End Get
        Set(ByVal value As TipTexto)
            mTipoTexto = value
            ' Las fichas bloquean y desbloquean sus cajas cambiando el tipo (Blanco_Lectura / Normal).
            Me.ReadOnly = (value = TipTexto.SoloLectura)
        End Set
    End Property

    Public Property CbFormat() As tbFormats
        Get
            Return mFormat
        End Get
        Set(ByVal value As tbFormats)
            mFormat = value
        End Set
    End Property

    Public Property CbDecimals() As Byte
        Get
            Return mDecimals
        End Get
        Set(ByVal value As Byte)
            mDecimals = value
        End Set
    End Property

    Public Property CbDecSeparator() As Char
        Get
            Return mDecSeparator
        End Get
        Set(ByVal value As Char)
            mDecSeparator = value
        End Set
    End Property

    Public Property CbEsRequerido() As Boolean
        Get
            Return mEsRequerido
        End Get
        Set(ByVal value As Boolean)
            mEsRequerido = value
        End Set
    End Property

    Public Property CbUserValues() As String
        Get
            Return mUserValues
        End Get
        Set(ByVal value As String)
            mUserValues = value
        End Set
    End Property

    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            mBackColor = value
            AplicarColores()
        End Set
    End Property

    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            mForeColor = value
            AplicarColores()
        End Set
    End Property

    Public Property BackColorDisabled() As Color
        Get
            Return mBackColorDisabled
        End Get
        Set(ByVal value As Color)
            mBackColorDisabled = value
            AplicarColores()
        End Set
    End Property

    Public Property ForeColorDisabled() As Color
        Get
            Return mForeColorDisabled
        End Get
        Set(ByVal value As Color)
            mForeColorDisabled = value
            AplicarColores()
        End Set
    End Property
#End Region

#Region "Colores"
    Private Sub AplicarColores()
        If Me.Enabled OrElse mBackColorDisabled.IsEmpty Then
            MyBase.BackColor = mBackColor
        Else
            MyBase.BackColor = mBackColorDisabled
        End If
        If Me.Enabled OrElse mForeColorDisabled.IsEmpty Then
            MyBase.ForeColor = mForeColor
        Else
            MyBase.ForeColor = mForeColorDisabled
        End If
    End Sub

    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        AplicarColores()
        MyBase.OnEnabledChanged(e)
    End Sub

    ''' <summary>Mono da a cada TextBox su propio menú (Deshacer, Copiar...), que se abre antes que ContextMenuStrip: la caja con menú propio abre el suyo.</summary>
    Protected Overrides Sub OnContextMenuStripChanged(ByVal e As EventArgs)
        If ContextMenuStrip IsNot Nothing Then ContextMenu = Nothing
        MyBase.OnContextMenuStripChanged(e)
    End Sub
#End Region

#Region "Escritura"
    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        mTeclaDecimal = (e.KeyCode = Keys.Decimal)
        MyBase.OnKeyDown(e)
    End Sub

    ''' <summary>
    ''' Filtra cada tecla según CbTipoTexto; las teclas de control (borrar, copiar, pegar) pasan siempre.
    ''' </summary>
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        ' Un tipo numérico en una caja sin formato guarda texto (un nombre, un modelo), como lo lee validar.
        If Not Char.IsControl(e.KeyChar) AndAlso Not (mTipoTexto = TipTexto.Numerico AndAlso mFormat = tbFormats.SinFormato) Then
            Dim c As Char = e.KeyChar
            Select Case Tipo()
                Case TipTexto.Mayusculas
                    e.KeyChar = Char.ToUpper(c)
                Case TipTexto.Minusculas
                    e.KeyChar = Char.ToLower(c)
                Case TipTexto.MayusculaPrimeraLetra
                    If Me.SelectionStart = 0 OrElse Char.IsWhiteSpace(Me.Text.Chars(Me.SelectionStart - 1)) Then e.KeyChar = Char.ToUpper(c)
                Case TipTexto.Numerico, TipTexto.NumeroPositivo
                    If c = "."c OrElse c = ","c Then
                        If Me.Text.IndexOf(mDecSeparator) >= 0 AndAlso Me.SelectedText.IndexOf(mDecSeparator) < 0 Then
                            e.Handled = True
                        ElseIf Not (c = "."c AndAlso Not mTeclaDecimal AndAlso mDecSeparator <> "."c) Then
                            ' El punto del teclado es el de miles, como lee la caja el número; la coma y la tecla decimal del teclado numérico, el decimal.
                            e.KeyChar = mDecSeparator
                        End If
                    ElseIf c = "-"c AndAlso Tipo() = TipTexto.Numerico Then
                        e.Handled = Not PuedeSigno()
                    Else
                        e.Handled = Not Char.IsDigit(c)
                    End If
                Case TipTexto.Entero
                    If c = "-"c Then
                        e.Handled = Not PuedeSigno()
                    Else
                        e.Handled = Not Char.IsDigit(c)
                    End If
                Case TipTexto.SoloNumeros
                    e.Handled = Not Char.IsDigit(c)
                Case TipTexto.SoloLetras
                    e.Handled = Not (Char.IsLetter(c) OrElse c = " "c)
                Case TipTexto.Alfanumerico
                    e.Handled = Not (Char.IsLetterOrDigit(c) OrElse c = " "c)
                Case TipTexto.AlfaNumericoMayusculas
                    e.Handled = Not (Char.IsLetterOrDigit(c) OrElse c = " "c)
                    e.KeyChar = Char.ToUpper(c)
                Case TipTexto.Fecha
                    e.Handled = Not (Char.IsDigit(c) OrElse "/-: ".IndexOf(c) >= 0)
                Case TipTexto.Telefono
                    e.Handled = Not (Char.IsDigit(c) OrElse " +-().".IndexOf(c) >= 0)
                Case TipTexto.NormalSinComillas
                    e.Handled = (c = "'"c OrElse c = """"c)
                Case TipTexto.sinAcentos
                    e.KeyChar = QuitarAcentos(c.ToString).Chars(0)
                Case TipTexto.SoloLectura
                    e.Handled = True
                Case TipTexto.NoNumeros
                    e.Handled = Char.IsDigit(c)
            End Select
        End If
        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>El signo menos solo va al principio y una vez.</summary>
    Private Function PuedeSigno() As Boolean
        Return Me.SelectionStart = 0 AndAlso (Me.Text.IndexOf("-"c) < 0 OrElse Me.SelectedText.IndexOf("-"c) >= 0)
    End Function

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        Formatear()
        MyBase.OnLeave(e)
    End Sub

    ''' <summary>
    ''' Una caja de solo lectura no devuelve nada a su origen de datos y no se valida: Mono valida al cerrar
    ''' todas las cajas del formulario, y una vacía enlazada a una columna numérica impediría cerrarlo.
    ''' Una caja vacía enlazada a una columna de número deja en ella NULL, como cuando no se entra: el enlace no lee ""
    ''' como número y cancelaría la validación, y la caja retendría el foco.
    ''' </summary>
    Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
        Dim enlace As Binding = Me.DataBindings("Text")
        If enlace IsNot Nothing Then RemoveHandler enlace.Parse, AddressOf LeerVacia : AddHandler enlace.Parse, AddressOf LeerVacia
        If Not Me.ReadOnly Then MyBase.OnValidating(e)
    End Sub

    Private Sub LeerVacia(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim tipo As TypeCode = Type.GetTypeCode(e.DesiredType)
        If CStr(e.Value).Trim = "" AndAlso tipo >= TypeCode.SByte AndAlso tipo <= TypeCode.Decimal Then e.Value = DBNull.Value
    End Sub
#End Region

#Region "Formato"
    ''' <summary>
    ''' Da al texto el formato de CbFormat y el caso de CbTipoTexto (lo pegado no pasa por OnKeyPress).
    ''' Un texto que no se puede leer como el formato pide se deja como está.
    ''' </summary>
    Private Sub Formatear()
        Dim texto As String = Me.Text
        If texto.Trim = "" Then Exit Sub

        Select Case mTipoTexto
            Case TipTexto.Mayusculas, TipTexto.AlfaNumericoMayusculas
                texto = texto.ToUpper
            Case TipTexto.Minusculas
                texto = texto.ToLower
            Case TipTexto.MayusculaPrimeraLetra
                texto = CultureInfo.CurrentCulture.TextInfo.ToTitleCase(texto.ToLower)
            Case TipTexto.sinAcentos
                texto = QuitarAcentos(texto)
        End Select

        Dim numero As Double
        Dim fecha As Date
        ' Como en validar, el formato de número se da solo si también el tipo admite solo cifras: una caja de tipo
        ' genérico o de texto (el importe y la cuenta de otros gastos, el resto de un cobro) entrega al código el texto tal como se escribió.
        Dim cifras As Boolean = Array.IndexOf(TiposNumericos, Tipo()) >= 0
        ' Una caja enlazada devuelve su texto a la columna, que en Mono no lee el punto de miles: la muestra sin él.
        Dim miles As String = IIf(Me.DataBindings("Text") Is Nothing, "N", "F")
        Select Case Formato()
            Case tbFormats.Entero
                ' Los formularios ponen Entero también en cajas de importes y cantidades: sin puntos de miles, sin redondear.
                If cifras AndAlso LeerNumero(texto, numero) Then texto = numero.ToString("0.##########", FormatoNumero)
            Case tbFormats.Numeric_Sin_Puntos
                If cifras AndAlso LeerNumero(texto, numero) Then texto = numero.ToString("F" & mDecimals, FormatoNumero)
            Case tbFormats.Decimal, tbFormats.Porcentaje, tbFormats.Importe, tbFormats.Moneda
                If cifras AndAlso LeerNumero(texto, numero) Then texto = numero.ToString(miles & mDecimals, FormatoNumero)
            Case tbFormats.Decimal2, tbFormats.Decimal4, tbFormats.XPer_5Dec
                If cifras AndAlso LeerNumero(texto, numero) Then texto = numero.ToString(miles & (CInt(mFormat) - 100), FormatoNumero)
            Case tbFormats.Fecha
                If LeerFecha(texto, fecha) Then texto = fecha.ToString("dd/MM/yyyy")
            Case tbFormats.Fecha_Larga
                If LeerFecha(texto, fecha) Then texto = fecha.ToLongDateString
            Case tbFormats.YearFormat
                If LeerFecha(texto, fecha) Then texto = fecha.ToString("yyyy")
            Case tbFormats.EnMayusculas
                texto = texto.ToUpper
            Case tbFormats.CadenaSinTildes
                texto = QuitarAcentos(texto)
            Case tbFormats.CodigoPostal
                If texto.Trim.Length < 5 AndAlso IsNumeric(texto.Trim) Then texto = texto.Trim.PadLeft(5, "0"c)
        End Select

        If texto <> Me.Text Then Me.Text = texto
    End Sub

    ''' <summary>
    ''' Formatea y comprueba la caja antes de grabar. Devuelve True cuando la caja tiene un error
    ''' (requerida y vacía, o un valor que no es del formato pedido) y False cuando se puede grabar,
    ''' que es como lo lee NEGFichas.GrabarDatos.
    ''' </summary>
    Public Function validar() As Boolean
        Formatear()
        Dim texto As String = Me.Text.Trim
        If texto = "" Then Return mEsRequerido

        Dim numero As Double
        Dim fecha As Date
        ' A box must hold a number only where its type (CbTipoTexto) and its format (CbFormat) both say so: forms put
        ' a numeric type or format on boxes that hold text (names, descriptions, notes), and a search (CbBuscarEntidad)
        ' fills a box with its column's text.
        Dim soloCifras As Boolean = Array.IndexOf(TiposNumericos, Tipo()) >= 0
        Dim esNumerica As Boolean = String.IsNullOrEmpty(mBuscarEntidad) AndAlso soloCifras AndAlso Array.IndexOf(FormatosNumericos, Formato()) >= 0
        If esNumerica AndAlso Not LeerNumero(texto, numero) Then Return True
        Select Case Formato()
            Case tbFormats.Fecha, tbFormats.Fecha_Larga
                ' A box whose type admits only figures (a supplier discount's percentage) cannot be given a date.
                If Not soloCifras AndAlso Not LeerFecha(texto, fecha) Then Return True
            Case tbFormats.Email
                If Not System.Text.RegularExpressions.Regex.IsMatch(texto, "^[^@\s]+@[^@\s]+\.[^@\s]+$") Then Return True
        End Select
        Return False
    End Function

    Private Shared ReadOnly TiposNumericos As Integer() = {TipTexto.Numerico, TipTexto.Entero, TipTexto.SoloNumeros, TipTexto.NumeroPositivo}
    Private Shared ReadOnly FormatosNumericos As Integer() = {tbFormats.Entero, tbFormats.Numeric_Sin_Puntos, tbFormats.Decimal, tbFormats.Porcentaje, _
        tbFormats.Importe, tbFormats.Moneda, tbFormats.Decimal2, tbFormats.Decimal4, tbFormats.XPer_5Dec}

    ''' <summary>
    ''' Las fichas ponen a veces un tipo o formato de número o fecha a cajas enlazadas (por el índice de su Tag) a una
    ''' columna de texto, como el nombre o la matrícula del transporte: esas cajas admiten y guardan cualquier texto.
    ''' Una caja de formato numérico enlazada a una columna entera se escribe sin decimales, que es lo que la columna lee;
    ''' una de tipo entero o de solo cifras enlazada a una columna de decimales (el precio de una línea) admite la coma decimal.
    ''' </summary>
    Private Function TipoColumna() As Type
        Dim enlace As Binding = Me.DataBindings("Text")
        If enlace Is Nothing OrElse Not TypeOf enlace.DataSource Is DataTable Then Return Nothing
        Dim columna As DataColumn = CType(enlace.DataSource, DataTable).Columns(enlace.BindingMemberInfo.BindingField)
        If columna Is Nothing Then Return Nothing
        Return columna.DataType
    End Function

    Private Function Tipo() As Integer
        Dim columna As Type = TipoColumna()
        If (Array.IndexOf(TiposNumericos, CInt(mTipoTexto)) >= 0 OrElse mTipoTexto = TipTexto.Fecha) AndAlso columna Is GetType(String) Then Return TipTexto.Normal
        Dim letras As Boolean = (mTipoTexto = TipTexto.SoloLetras OrElse mTipoTexto = TipTexto.Alfabetico)
        If columna Is GetType(Double) OrElse columna Is GetType(Decimal) OrElse columna Is GetType(Single) Then
            If mTipoTexto = TipTexto.SoloNumeros Then Return TipTexto.NumeroPositivo
            ' Un tipo entero, de texto, de letras o de letras y cifras sobre una columna de número (las horas de un curso, PREPersonal; el precio de una línea de albarán de compra, de presupuesto o de préstamo) admite el número.
            If mTipoTexto <> TipTexto.NumeroPositivo AndAlso mTipoTexto <> TipTexto.Fecha AndAlso mTipoTexto <> TipTexto.SoloLectura Then Return TipTexto.Numerico
        End If
        If letras AndAlso (columna Is GetType(Integer) OrElse columna Is GetType(Short) OrElse columna Is GetType(Long)) Then Return TipTexto.Entero
        ' Una caja sin enlazar de solo cifras cuyo formato es un número con decimales (los importes del cobro del TPV, PRETPV; el D.P.P. % de un pedido de compra) admite la coma decimal.
        If mTipoTexto = TipTexto.SoloNumeros AndAlso columna Is Nothing AndAlso Array.IndexOf(FormatosNumericos, CInt(mFormat)) >= 0 AndAlso mFormat <> tbFormats.Entero Then Return TipTexto.NumeroPositivo
        If mTipoTexto = TipTexto.Alfabetico Then Return TipTexto.Normal
        Return mTipoTexto
    End Function

    Private Function Formato() As Integer
        Dim numerico As Boolean = Array.IndexOf(FormatosNumericos, CInt(mFormat)) >= 0
        If Not numerico AndAlso Array.IndexOf(New Integer() {tbFormats.Fecha, tbFormats.Fecha_Larga, tbFormats.YearFormat}, CInt(mFormat)) < 0 Then Return mFormat
        Dim columna As Type = TipoColumna()
        ' Una caja sin enlazar con formato de fecha que tiene una cifra (los totales de la cabecera de una factura, PREFaVenta,
        ' o de un presupuesto, EvdeLia, que se rellenan sin enlace) sigue siendo una cifra: "29,04" no es el 29 de abril.
        Dim numero As Double
        If Not numerico AndAlso columna Is Nothing AndAlso Not (Me.Text.Trim.Length = 8 AndAlso IsNumeric(Me.Text.Trim)) AndAlso LeerNumero(Me.Text, numero) Then Return tbFormats.Ninguno
        ' Un formato de fecha en una caja enlazada a una columna que no es de fecha (los días de un periodo) no se aplica.
        If columna Is GetType(String) OrElse (Not numerico AndAlso columna IsNot Nothing AndAlso columna IsNot GetType(Date)) Then Return tbFormats.Ninguno
        If numerico AndAlso (columna Is GetType(Integer) OrElse columna Is GetType(Short) OrElse columna Is GetType(Long)) Then Return tbFormats.Entero
        Return mFormat
    End Function

    ''' <summary>Números con CbDecSeparator como separador decimal y el otro signo como separador de miles.</summary>
    Private Function FormatoNumero() As NumberFormatInfo
        Dim nfi As NumberFormatInfo = CType(CultureInfo.InvariantCulture.NumberFormat.Clone, NumberFormatInfo)
        nfi.NumberDecimalSeparator = mDecSeparator.ToString
        nfi.NumberGroupSeparator = IIf(mDecSeparator = "."c, ",", ".")
        Return nfi
    End Function

    Private Function LeerNumero(ByVal texto As String, ByRef numero As Double) As Boolean
        Return Double.TryParse(texto.Trim, NumberStyles.Number, FormatoNumero, numero)
    End Function

    ''' <summary>Fechas como dd/MM/yyyy, o 8 cifras seguidas ddMMyyyy.</summary>
    Private Function LeerFecha(ByVal texto As String, ByRef fecha As Date) As Boolean
        texto = texto.Trim
        If texto.Length = 8 AndAlso IsNumeric(texto) Then
            Return Date.TryParseExact(texto, "ddMMyyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, fecha)
        End If
        Return Date.TryParseExact(texto, New String() {"d/M/yyyy", "d/M/yy", "d-M-yyyy", "d/M/yyyy H:mm", "d/M/yyyy H:mm:ss"}, _
                                  CultureInfo.InvariantCulture, DateTimeStyles.None, fecha) _
            OrElse Date.TryParse(texto, CultureInfo.CurrentCulture, DateTimeStyles.None, fecha)
    End Function

    Private Shared Function QuitarAcentos(ByVal texto As String) As String
        ' la ñ no es una letra acentuada y se queda
        Dim sb As New StringBuilder
        For Each letra As Char In texto
            If letra = "ñ"c OrElse letra = "Ñ"c Then
                sb.Append(letra)
            Else
                For Each c As Char In letra.ToString.Normalize(NormalizationForm.FormD)
                    If CharUnicodeInfo.GetUnicodeCategory(c) <> UnicodeCategory.NonSpacingMark Then sb.Append(c)
                Next
            End If
        Next
        Return sb.ToString
    End Function
#End Region

End Class
