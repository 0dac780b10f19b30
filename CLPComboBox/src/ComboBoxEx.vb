Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Combo de las fichas: se llena con la tabla CbBuscarEntidad (id<entidad> / des<entidad>, NEGFichas.CargarCombo),
''' admite al escribir lo que dice CbTipoTexto, pinta con BackColorDisabled y ForeColorDisabled cuando está
''' deshabilitado y trae el menú "Configurar Lista", que abre el mantenimiento de la tabla
''' (PREFormTablaTipo.FormTablaTipo) y vuelve a cargar la lista al cerrarlo. Un formulario que da su propio
''' ContextMenuStrip (CMCombo) usa el suyo.
''' </summary>
Public Class ComboBoxEx
    Inherits System.Windows.Forms.ComboBox

    ''' <summary>Lo que admite el combo al escribir; mismos valores que CLPTextBox.TipTexto.</summary>
    Public Enum TipTexto
        ' cualquier texto
        AyudaEscritura = 0
        Consulta = 0
        Cualquiera = 0
        Descripcion = 0
        Editable = 0
        fijo = 0
        GeneraInfo = 0
        LibreConTildes = 0
        No_Utils = 0
        Normal = 0
        Parrafo = 0
        Significado = 0
        Sin_Formato = 0
        [String] = 0
        [Text] = 0
        Texto = 0
        TextoLibre = 0
        Todo = 0
        Todos = 0
        Valores = 0
        AutoCompleteInc = 0
        Combo = 0
        Dos = 0
        NormalTresLetra = 0
        ParaBusquedas = 0
        Pega_y_compara = 0
        StartWith = 0
        texto_largo = 0
        TextoIzquierda = 0
        Valor = 0
        ' mayusculas
        cbTextoMayusculas = 1
        ConMayusculas = 1
        Mayuscula = 1
        Mayúscula = 1
        Mayusculas = 1
        Mayúsculas = 1
        Texto_Con_Mayusculas = 1
        TextoUpper = 1
        TodoMayuscula = 1
        UpperCase = 1
        ' numero con decimales
        Numbers = 2
        Numerico = 2
        Numérico = 2
        Numero = 2
        Numeros = 2
        PorcentajeConDecimales = 2
        ' numero entero
        Contador = 3
        Entero = 3
        Numeros_enteros = 3
        ' solo letras
        Alfabetico = 4
        Letra = 4
        Letras = 4
        Solo_Texto = 4
        ' letras y numeros
        Alfanumerico = 5
        Alfanumérico = 5
        CaracteresNumeros = 5
        Solo_Letras_y_numeros = 5
        sololetrasynumeros = 5
        ' minusculas
        Minusculas = 6
        ' primera letra de cada palabra en mayuscula
        CAPITALIZAR_PALABRAS = 7
        MayusculaPrimeraLetra = 7
        ' texto sin acentos
        sinAcentos = 11
        ' no se escribe
        SoloLectura = 12
        Bloqueado = 12
        [Protected] = 12
        ' letras y numeros en mayusculas
        SelectUpperNumeric = 16
        ' cualquier texto: sus cajas (GstCobro_F_General de PREGstCobro) son observaciones, importes y listas
        Dirección_WEB = 0
        ' cualquier texto: sus listas (el anexo del personal, PREPersonal) son el tipo de personal, el estado civil y el departamento
        NoLetrasNiNumeros = 0
        ' solo un valor de la lista
        LIST = 19
        TextoObligatorioDeLista = 19
    End Enum

    ' Columnas de la entidad dadas con nombre a CbBuscarPosicion: 0 la primera (id), -1 ninguna.
    Public Enum BuscarPosicion
        Letra = 0
    End Enum

    Public Enum posicionX
        Inicio = 0
    End Enum

    Public Enum tbBuscarPosicion
        NoAsignar = -1
    End Enum

    Public Enum Buscar_Posicion
        Izquierda = 0
    End Enum

    Private mBuscarEntidad As String
    Private mBuscarPosicion As Integer = 0
    Private mTipoTexto As TipTexto = TipTexto.Normal
    Private mBackColor As Color = SystemColors.Window
    Private mForeColor As Color = SystemColors.WindowText
    Private mBackColorDisabled As Color = Color.Empty
    Private mForeColorDisabled As Color = Color.Empty
    Private mVaciando As Boolean
    Private WithEvents MenuLista As ContextMenuStrip
    Private WithEvents NuevoMenuItem As ToolStripMenuItem

    Public Sub New()
        MyBase.New()
        NuevoMenuItem = New ToolStripMenuItem("Configurar Lista")
        NuevoMenuItem.Name = "NuevoMenuItem"
        MenuLista = New ContextMenuStrip
        MenuLista.Items.Add(NuevoMenuItem)
        Me.ContextMenuStrip = MenuLista
    End Sub

    ''' <summary>Sin tabla (CbBuscarEntidad) no hay lista que configurar y el menú no se abre.</summary>
    Private Sub MenuLista_Opening(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MenuLista.Opening
        e.Cancel = mBuscarEntidad Is Nothing OrElse mBuscarEntidad.Trim = ""
    End Sub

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

    ''' <summary>Filtra cada tecla según CbTipoTexto; las teclas de control pasan siempre.</summary>
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If Not Char.IsControl(e.KeyChar) Then
            Dim c As Char = e.KeyChar
            Dim sep As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Select Case mTipoTexto
                Case TipTexto.Mayusculas
                    e.KeyChar = Char.ToUpper(c)
                Case TipTexto.Minusculas
                    e.KeyChar = Char.ToLower(c)
                Case TipTexto.MayusculaPrimeraLetra
                    If Me.SelectionStart = 0 OrElse Char.IsWhiteSpace(Me.Text.Chars(Me.SelectionStart - 1)) Then e.KeyChar = Char.ToUpper(c)
                Case TipTexto.Numerico
                    If c = "."c OrElse c = ","c Then
                        e.KeyChar = sep.Chars(0)
                        e.Handled = Me.Text.Contains(sep) AndAlso Not Me.SelectedText.Contains(sep)
                    Else
                        e.Handled = Not (Char.IsDigit(c) OrElse (c = "-"c AndAlso Me.SelectionStart = 0))
                    End If
                Case TipTexto.Entero
                    e.Handled = Not (Char.IsDigit(c) OrElse (c = "-"c AndAlso Me.SelectionStart = 0))
                Case TipTexto.Letras
                    e.Handled = Not (Char.IsLetter(c) OrElse c = " "c)
                Case TipTexto.Alfanumerico
                    e.Handled = Not (Char.IsLetterOrDigit(c) OrElse c = " "c)
                Case TipTexto.SelectUpperNumeric
                    e.Handled = Not (Char.IsLetterOrDigit(c) OrElse c = " "c)
                    e.KeyChar = Char.ToUpper(c)
                Case TipTexto.sinAcentos
                    If c <> "ñ"c AndAlso c <> "Ñ"c Then e.KeyChar = c.ToString.Normalize(System.Text.NormalizationForm.FormD).Chars(0)
                Case TipTexto.SoloLectura
                    e.Handled = True
            End Select
        End If
        MyBase.OnKeyPress(e)
        ' Escape e Intro no cambian el texto y, como en .NET Framework, dejan elegido lo que estaba. La caja de texto del
        ' ComboBox de Mono quita la selección con cualquier tecla y deja el texto: sin esto, el login leería un SelectedItem vacío.
        If e.KeyChar = ChrW(Keys.Escape) OrElse e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True
    End Sub

    ''' <summary>Un combo que solo admite valores de la lista se queda vacío si lo escrito no está en ella.</summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        If mTipoTexto = TipTexto.TextoObligatorioDeLista AndAlso Me.Text <> "" Then
            Dim i As Integer = Me.FindStringExact(Me.Text)
            If i >= 0 Then
                Me.SelectedIndex = i
            Else
                Me.Text = ""
            End If
        End If
        MyBase.OnLeave(e)
    End Sub

    ''' <summary>
    ''' Como en .NET Framework, dejar el texto vacío quita la selección (SelectedIndex -1) sin avisar de ello, como la
    ''' lista nativa. El ComboBox de Mono deja elegido el elemento anterior: sin esto, al vaciar las cajas de una fila nueva y
    ''' volver a elegirlo con el ratón no habría cambio, el texto seguiría vacío y se grabaría 0.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) AndAlso Me.SelectedIndex <> -1 Then
                mVaciando = True
                Me.SelectedIndex = -1
                mVaciando = False
            End If
            MyBase.Text = value
        End Set
    End Property

    Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
        If Not mVaciando Then MyBase.OnSelectedIndexChanged(e)
    End Sub

    Protected Overrides Sub OnSelectedValueChanged(ByVal e As EventArgs)
        If Not mVaciando Then MyBase.OnSelectedValueChanged(e)
    End Sub

    ''' <summary>
    ''' "Configurar Lista": abre el mantenimiento de la tabla del combo (PREFormTablaTipo, que se busca por su
    ''' nombre para no depender de ella al compilar) y vuelve a cargar la lista, dejando elegido lo que estaba.
    ''' </summary>
    Private Sub NuevoMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NuevoMenuItem.Click
        Try
            Dim padre As Form = Me.FindForm
            Dim tipo As Type = Type.GetType("PREFormTablaTipo.FormTablaTipo, PREFormTablaTipo", True)
            Dim formTablaTipo As Form = CType(Activator.CreateInstance(tipo, mBuscarEntidad, padre.Width, padre.Height, padre.Top), Form)
            formTablaTipo.ShowInTaskbar = False
            formTablaTipo.ShowDialog(padre)
            formTablaTipo.Dispose()

            Dim valor As Object = Me.SelectedValue
            Dim conexion As New DATConSQLServer.ConexionSQLSERVER
            Me.DisplayMember = "des" & mBuscarEntidad
            Me.ValueMember = "id" & mBuscarEntidad
            Me.DataSource = conexion.CargarDataTable("SELECT id" & mBuscarEntidad & ", des" & mBuscarEntidad & " FROM " & mBuscarEntidad)
            If valor IsNot Nothing Then Me.SelectedValue = valor
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Configurar Lista", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' As on .NET Framework, a value of another type than the list's key (the text "1" for the key 1) still finds its
    ''' row: Mono's ComboBox compares the two with Equals.
    ''' </summary>
    Public Shadows Property SelectedValue() As Object
        Get
            Return MyBase.SelectedValue
        End Get
        Set(ByVal value As Object)
            Dim tabla As DataTable = If(TypeOf DataSource Is DataView, CType(DataSource, DataView).Table, TryCast(DataSource, DataTable))
            If tabla IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso tabla.Columns.Contains(ValueMember) Then
                Try
                    value = Convert.ChangeType(value, tabla.Columns(ValueMember).DataType)
                Catch ex As Exception
                End Try
            End If
            MyBase.SelectedValue = value
        End Set
    End Property

    ''' <summary>
    ''' A caller may hand SelectedItem the key of a row of the list (PREEmpresa: the stored idTipProvincia): the
    ''' combo then selects the row whose ValueMember holds it, as it selects an item of its own list.
    ''' </summary>
    Public Shadows Property SelectedItem() As Object
        Get
            Return MyBase.SelectedItem
        End Get
        Set(ByVal value As Object)
            If value IsNot Nothing AndAlso DataSource IsNot Nothing AndAlso ValueMember <> "" AndAlso Not Items.Contains(value) Then
                Me.SelectedValue = value
            Else
                MyBase.SelectedItem = value
            End If
        End Set
    End Property

End Class
