''' <summary>Como se muestra el valor al salir de la caja. Cada nombre usado por los formularios vale segun lo que significa.</summary>
Public Enum tbFormats
    ' sin formato
    alfanum_ext = 0
    AlfaNumeric = 0
    Alfanumerico = 0
    Alfanumérico = 0
    ALN_SINFORMATO = 0
    Alpha = 0
    AlphaNumeric = 0
    Any = 0
    Cadena = 0
    cbNinguno = 0
    Codigo = 0
    Código = 0
    [Default] = 0
    Defecto = 0
    Empty = 0
    Escribir = 0
    Formato_Libre = 0
    General = 0
    Generales = 0
    Letra = 0
    Letras_numeros = 0
    Libre = 0
    Manual = 0
    Nada = 0
    Ninguno = 0
    NoAplicable = 0
    NODEFINIDO = 0
    NoFormat = 0
    NoFormato = 0
    None = 0
    Normal = 0
    [Nothing] = 0
    Null = 0
    Personalizado = 0
    Posible_Alfanumerica = 0
    Sin_Formato = 0
    SinAsignar = 0
    SinFormato = 0
    SpacedAlphaNumeric = 0
    [String] = 0
    tbNormal = 0
    TbTexto = 0
    [Text] = 0
    text_libre = 0
    Texto = 0
    TextoSimple = 0
    Tipo_Texto = 0
    TODOS = 0
    undefined = 0
    Vacio = 0
    Value = 0
    Telefono = 0
    Rut = 0
    Apellido = 0
    NomalCaseCondicionDeNumero = 0
    ' entero sin separador de miles
    AutoIncremento = 1
    Binario = 1
    dec2enteros = 1
    Entero = 1
    Entero_positivo = 1
    EnteroPositivo = 1
    enteros = 1
    Int09 = 1
    [Integer] = 1
    Integer_All = 1
    Integer_Positive = 1
    Mask_Int = 1
    Numerico_ENTERO_Sin_Decimales = 1
    Numero_Entero = 1
    NumerodeTrabajadores = 1
    Solo_enteros = 1
    solo_numeros = 1
    SoloNumeros = 1
    TbEntero = 1
    WholeNumber = 1
    ' numero con CbDecimals decimales sin separador de miles
    Numeric_Sin_Puntos = 2
    Numero_sin_separador_de_miles = 2
    Numerico_SinCientos = 2
    ' fecha corta dd/MM/yyyy
    Fecha = 3
    FechaCorta = 3
    Small_date = 3
    Date8Digit = 3
    ' numero con CbDecimals decimales y separador de miles
    Cantidad = 4
    ConDecimales = 4
    [Decimal] = 4
    Decimal_separator = 4
    Decimales = 4
    DecimalNumber = 4
    [DOUBLE] = 4
    Number = 4
    Numeric = 4
    Numeric_General = 4
    Numerico = 4
    Numérico = 4
    Númerico = 4
    Número = 4
    Numero = 4
    Numeros = 4
    Numero_con_decimales = 4
    Numericos_Decimales = 4
    PtoDeci = 4
    tbNumeric = 4
    tbNumericPoint = 4
    Numerico_Miles = 4
    Decimal17 = 4
    ' porcentaje (numero con CbDecimals decimales)
    cbPorcentaje = 5
    FormatPercent = 5
    Percent = 5
    Porcentaje = 5
    ' importe (numero con CbDecimals decimales)
    tbPrice = 6
    Importe = 6
    PorImporte = 6
    ' moneda (numero con CbDecimals decimales)
    Currency = 7
    CurrencyNeg = 7
    Dinero = 7
    Divisa = 7
    Euro = 7
    Euros = 7
    ImporteEuro = 7
    Moneda = 7
    Moneda_Euro = 7
    MonedaEuro = 7
    Monedas = 7
    Monetario = 7
    Money = 7
    MoneyWithDecimal = 7
    Formato7 = 7
    ' fecha larga
    Fecha_Larga = 8
    ' año yyyy
    YearFormat = 9
    ' texto en mayusculas
    EnMayusculas = 10
    ' texto sin tildes
    CadenaSinTildes = 11
    ' codigo postal de 5 cifras
    CodigoPostal = 12
    CP = 12
    ' direccion de correo
    Email = 13
    ' numero con 2 decimales
    Decimal2 = 102
    Numeros_decimales2 = 102
    CANTIDAD_CON_2_DECIMALES = 102
    Moneda2Dec = 102
    Importe_9_2 = 102
    XPer_2Dec = 102
    XPersBlanco_2Dec = 102
    ' numero con 4 decimales
    Decimal4 = 104
    ' numero con 5 decimales
    XPer_5Dec = 105
End Enum
