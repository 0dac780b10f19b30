''' <summary>Lo que admite la caja al escribir. Cada nombre usado por los formularios vale segun lo que significa.</summary>
Public Enum TipTexto
    ' cualquier texto
    AcceptaTodo = 0
    AjustadoDerecha = 0
    All = 0
    AyudaEscritura = 0
    Buscar = 0
    Cadena = 0
    CadenaTexto = 0
    cbTextoNormal = 0
    Chars = 0
    Codigo = 0
    Consulta = 0
    Direccion = 0
    Cualquiera = 0
    Defecto = 0
    Derecha = 0
    Descripcion = 0
    Editable = 0
    ' a course's name, observations and hours (EvdeLia's Curso_F_General), a quality record's code, names and folder
    ' (EvdeLia's ContRegCalidad_F_General): any text
    Letra = 0
    Contador = 0
    ' ids, bank account numbers (PRECliente's Cliente_F_General, PRECopiarMaterial's frmCopiaMaterial) and a quote request line's quantities
    ' (PREPetOferta's PetOferta_F_General): any text
    Letras = 0
    Escribir = 0
    fijo = 0
    formatos = 0
    GeneraInfo = 0
    General = 0
    Generico = 0
    Libre = 0
    LibreConTildes = 0
    MaxLength = 0
    MAY_MIN = 0
    Nada = 0
    Ninguno = 0
    No_Utils = 0
    NoDefinido = 0
    None = 0
    Normal = 0
    NormalConBotonBuscar = 0
    NormalConMinusculas = 0
    [Nothing] = 0
    Obligatorio = 0
    Open = 0
    Parrafo = 0
    Significado = 0
    Sin_Formato = 0
    sin_tipo = 0
    SinFormato = 0
    SinMascara = 0
    SINTIPO = 0
    [String] = 0
    [Text] = 0
    Texto = 0
    TextoLibre = 0
    textoNormal = 0
    TipoRuta = 0
    Todo = 0
    Todo_Permitido = 0
    Todos = 0
    TodoTipo = 0
    txtTextoNormal = 0
    Valores = 0
    AlfaNumerico_Extendido = 0
    CarYEsp = 0
    CARACTERES = 0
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
    [Decimal] = 2
    Decimales = 2
    MasDosDecimales = 2
    Numbers = 2
    Numeric = 2
    Numerico = 2
    Numérico = 2
    Numéricos = 2
    Numero = 2
    NUMERO_CON_DECIMAL = 2
    Numeros = 2
    PorcentajeConDecimales = 2
    TipDecimal2 = 2
    ' numero entero
    Entero = 3
    Numeros0Decimales = 3
    Numeros_enteros = 3
    Numérico_enteros = 3
    ' solo letras
    Aletras = 4
    Solo_Texto = 4
    SoloLetras = 4
    SoloTexto = 4
    ' letras y numeros
    alfanum = 5
    Alfanumerico = 5
    Alfanumérico = 5
    CaracteresNumeros = 5
    Numeros_y_Letras = 5
    Solo_Letras_y_numeros = 5
    SoloLetrasNumeros = 5
    sololetrasynumeros = 5
    ' minusculas
    Minusculas = 6
    ' primera letra de cada palabra en mayuscula
    CAPITALIZAR_PALABRAS = 7
    MayusculaPrimeraLetra = 7
    PalabrasCapital = 7
    ' fecha
    Fecha = 8
    FechaHora = 8
    ' telefono
    Telefono = 9
    ' texto sin comillas
    Normal_sin_comillas = 10
    NormalSinComillas = 10
    ' texto sin acentos
    sinAcentos = 11
    ' no se escribe
    Blanco_Lectura = 12
    SoloLectura = 12
    ' solo cifras
    Entero_Positivo = 14
    SoloNumeros = 14
    ' numero positivo con decimales
    NumeroPositivo = 15
    ' letras y numeros en mayusculas
    AlfaNumericoMayusculas = 16
    AlfaNumerico_Conmayusculas = 16
    ' cualquier texto: sus cajas (GstCobro_F_General de PREGstCobro) son observaciones, importes y listas
    Dirección_WEB = 0
    ' cualquier texto: sus cajas (el anexo del personal, PREPersonal) son la empresa, la identificación, la seguridad social y el salario
    NoLetrasNiNumeros = 0
    ' texto en una columna de texto (la descripción, el lugar y quien imparte un curso, PREPersonal; la descripción y las
    ' observaciones de una línea de presupuesto, EvdeLia), número en una columna de número (las horas del curso; el orden,
    ' la cantidad, el precio y el descuento de la línea): TextBoxEx.Tipo lo lee según la columna de la caja
    Alfabetico = 17
    ' sin cifras
    NoNumeros = 18
End Enum
