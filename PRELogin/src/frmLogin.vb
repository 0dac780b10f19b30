Imports NEGFichas.General
Imports System.IO
Imports System.Windows.Forms

Public Class frmLogin

    '07/03/2012 implementamos que si el usuario clica sobre un enlace se le abre la web de tallezo o de soltetix!

    'Distintos temas según ficheros Cfg: Código o Tallezo
    Public negocioFichas As NEGFichas.General
    Public dtUsuario As DataTable
    Private tema As String 'Referencia del Tema, que se recupera del fichero de configuración
    Private rutaImagen As String 'Ruta de la imagen a utilizar en la cabecera, que así mismo nos la leeremos del fichero de configuración
    Public rutaicono As String 'Ruta del icono de la ventana del login
    Public rutafondo As String 'Ruta del Fondo de la apariencia del login
    Private servidor As String 'Servidor en el que vamos abrir nuestras bases de datos
    'V14 05/10/2011 variables para recoger ybd,y bd de seguridad
    Private bdDatos As String
    Private bdSeguridad As String

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click

        Try
            Me.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            '08/03/2013 Chorreo. Mejora 11-72
            'Servidor / s elegido
            If cmbServidor.SelectedItem.item(4) Then
                servidor = cmbServidor.SelectedItem.item(2).ToString & "," & cmbServidor.SelectedItem.item(3).ToString
            Else
                servidor = cmbServidor.SelectedItem.item(1).ToString
            End If

            '01/10/2011 seleccion bd del combo
            Me.bdDatos = Me.cmbBBDD.SelectedItem.item(2).ToString

            ' Overwrites the file with three lines: the server, then the chosen database with
            ' "_CD" and with "_CS". For example, bdDatos "EMP" gives "EMP_CD" and "EMP_CS".
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath + "\gest_bd.cfg", servidor + vbCrLf + bdDatos + "_CD" + vbCrLf + bdDatos + "_CS", False)
            negocioFichas = New NEGFichas.General
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblMensaje.Text = "" 'V13 App desarrollo 29/08/2011 Hay que leerlo de fichero de configuración
            ' Load runs after the constructor, so this tests the default server's display text.
            ' The match is case-sensitive.
            If Me.cmbServidor.Text.Contains("DEMO") Then
                Me.cmbBBDD.Visible = False
            End If

        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "frmLogin_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub btnCancelar_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.MouseEnter, btnAceptar.MouseEnter, Panel1.MouseEnter, Panel2.MouseEnter, cmbServidor.MouseEnter, cmbBBDD.MouseEnter, TextBoxEx1.MouseEnter, TextBoxEx2.MouseEnter, lblSoltetixWeb.MouseEnter, lblTalleZoWeb.MouseEnter, PictureBox2.MouseEnter, Me.MouseEnter, Panel3.MouseEnter, lblPass.MouseEnter, lblUsuario.MouseEnter
        Me.Opacity = 1
    End Sub

    Private Sub btnCancelar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.MouseLeave, btnAceptar.MouseLeave, Panel1.MouseLeave, Panel2.MouseLeave, cmbServidor.MouseLeave, cmbBBDD.MouseLeave, TextBoxEx1.MouseLeave, TextBoxEx2.MouseLeave, lblSoltetixWeb.MouseLeave, lblTalleZoWeb.MouseLeave, PictureBox2.MouseLeave, Me.MouseLeave, Panel3.MouseLeave, lblPass.MouseLeave, lblUsuario.MouseLeave
        ' Moving between the listed controls raises Leave and then Enter, so the form stays
        ' opaque. Only leaving them all dims it.
        Me.Opacity = 0.8
    End Sub

    Private Sub lblTalleZoWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTalleZoWeb.Click
        ' Process.Start opens the address in the default browser.
        System.Diagnostics.Process.Start("Http://www.proveedor-uno.example")
    End Sub

    Private Sub lblSoltetixWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSoltetixWeb.Click
        System.Diagnostics.Process.Start("http://www.proveedor-dos.example/")
    End Sub

    Private Sub leerApariencia()
        Try
            Dim SR As StreamReader
            'Si es colorGUI
            SR = New System.IO.StreamReader(My.Application.Info.DirectoryPath + "\login.cfg")

            ' Each line keeps the text between its first "[" and its last "]". For example
            ' "Tema=[TALLEZO]" gives "TALLEZO". A line without brackets throws, and the fields
            ' after it stay empty. The fifth line is read and discarded.
            Dim fil As String = SR.ReadLine 'Tema a mostrar
            'V26
            Me.tema = fil.Substring(fil.IndexOf("[") + 1, fil.LastIndexOf("]") - fil.IndexOf("[") - 1)
            fil = SR.ReadLine 'Ruta a la imagen
            ' The path is appended straight to the application folder, so it must start with "\".
            ' For example "[\img\logo.png]".
            Me.rutaImagen = fil.Substring(fil.IndexOf("[") + 1, fil.LastIndexOf("]") - fil.IndexOf("[") - 1)
            fil = SR.ReadLine 'Ruta a la imagen del icono
            Me.rutaicono = fil.Substring(fil.IndexOf("[") + 1, fil.LastIndexOf("]") - fil.IndexOf("[") - 1)
            fil = SR.ReadLine 'Ruta a la imagen del fondo
            Me.rutafondo = fil.Substring(fil.IndexOf("[") + 1, fil.LastIndexOf("]") - fil.IndexOf("[") - 1)
            fil = SR.ReadLine
            SR.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "leerApariencia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' 03/10/2011 V13 Procedimiento que nos permite cargar la apariencia del interface de inicio de sesión
    ''' soporta estilos gui distintos
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cargarApariencia()
        Try
            'V26
            Dim imagen As Image
            'Leemos la imagen de fichero, sería interesante incluir en el fichero de aprariencia la ruta o directorio
            imagen = Image.FromFile(My.Application.Info.DirectoryPath + Me.rutaImagen)
            Me.PictureBox2.Image = imagen
            Me.PictureBox2.BackColor = Color.White 'transparentes 'sino el borde no le dibuja muy bien
            ' The match ignores case. An unknown theme only warns and keeps the designer colours.
            ' An empty tema throws here, after the image is already set.
            Select Case Me.tema.ToUpper
                Case "EVDELIA"
                    btnCancelar.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
                    btnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
                    'V26 
                    Me.Panel1.BackColor = Color.LightSteelBlue
                    'V26
                    lblTalleZoWeb.Visible = False
                Case "TALLEZO"
                    btnCancelar.StateNormal.Back.Color1 = System.Drawing.Color.DarkOrange
                    btnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.DarkOrange
                    'V26
                    Me.Panel1.BackColor = Color.DarkOrange
                    'V26
                    lblTalleZoWeb.Visible = True
                Case Else
                    MessageBox.Show("No esta definido el tema visual para la aplicación", "Cargar apariencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarApariencia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'V13 App desarrollo 24/08/2011
    'Tenemos que modificar el constructor para que la clase siga siendo heredable de otro formulario mediante el constructor

    Public Sub New()
        ' Order matters. leerApariencia fills tema and rutaImagen for cargarApariencia.
        ' cargarCombos must bind before the defaults are picked. Each step catches its own errors,
        ' so a failing step does not stop the later ones.
        Try
            InitializeComponent()
            'V14 26/09/2011
            escribirAccesoPredefinido()
            negocioFichas = New NEGFichas.General
            leerApariencia()
            '03/10/2011 V13 Vamos a separar los procedimientos para que los parámetros visuales se inicialicen antes que los procedimientos
            'para no ralentizar la muestra de la ventana 
            cargarApariencia()
            cargarCombos()
            ' Setting SelectedIndex here raises SelectedValueChanged, which reloads cmbBBDD and
            ' already picks its default. The next call repeats that pick.
            seleccionarServidorPredefinido()
            seleccionarBBDDPredefinido()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor Login", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Procedimiento para cargar los distintos servidores y bases de datos de cada servidor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub cargarCombos()
        Try
            Dim dt As New DataTable
            'Combo de servidores
            Me.cmbServidor.ValueMember = "idCfgServidor"
            Me.cmbServidor.DisplayMember = "Nombre"
            'Combo BBDD
            Me.cmbBBDD.ValueMember = "idCfgBBDD"
            Me.cmbBBDD.DisplayMember = "Descripcion"

            '29/09/2011 V13 Gestionamos la carga de servidores y bases de datos
            Dim sqlSelect As String = "SELECT * FROM CFGSERVIDOR"
            dt = Me.negocioFichas.EjecutarSelect(sqlSelect, NEGGeneral.General.tipoAcceso.Usuario)
            Me.cmbServidor.DataSource = dt
            ' This uses the row selected right after binding, normally the first one. An empty
            ' CFGSERVIDOR leaves SelectedValue empty and the query fails into the catch.
            sqlSelect = "SELECT * FROM CFGBBDD WHERE IDCFGSERVIDOR=" & Me.cmbServidor.SelectedValue & ""
            dt = Me.negocioFichas.EjecutarSelect(sqlSelect, NEGGeneral.General.tipoAcceso.Usuario)
            Me.cmbBBDD.DataSource = dt

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarCombos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbServidor_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbServidor.SelectedValueChanged
        If Me.cmbServidor.SelectedValue IsNot Nothing Then
            Try
                Dim dt As New DataTable
                Dim sqlSelect As String = "SELECT * FROM CFGBBDD WHERE IDCFGSERVIDOR=" & Me.cmbServidor.SelectedValue & ""
                dt = Me.negocioFichas.EjecutarSelect(sqlSelect, NEGGeneral.General.tipoAcceso.Usuario)
                Me.cmbBBDD.DataSource = dt
                Me.cmbBBDD.ValueMember = "idCfgBBDD"
                Me.cmbBBDD.DisplayMember = "Descripcion"
                'V14 26/09/2011 para seleccionar la bbdd predefinida
                seleccionarBBDDPredefinido()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "cmbServidor_SelectedValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

    'V14 26/09/2011 Seleccion el servidor predefinido conectar automaticamente
    Public Sub seleccionarServidorPredefinido()
        Try
            Dim i As Integer
            ' There is no exit from the loop, so the last row flagged in column 5 wins. A DBNull
            ' in that column throws and stops the search.
            For i = 0 To Me.cmbServidor.Items.Count - 1
                'conectarAuto columna 5
                If Me.cmbServidor.Items(i)(5) Then
                    Me.cmbServidor.SelectedIndex = i
                End If
            Next i
        Catch ex As Exception
            MessageBox.Show(ex.Message, "seleccionarAccesoPredefinido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'V14 26/09/2011 Seleccion la bbdd predefinida
    Public Sub seleccionarBBDDPredefinido()
        Try
            Dim i As Integer
            ' As with servers, the last row flagged in column 4 wins.
            For i = 0 To Me.cmbBBDD.Items.Count - 1
                'pred columna 4
                If Me.cmbBBDD.Items(i)(4) Then
                    Me.cmbBBDD.SelectedIndex = i
                End If
            Next i
        Catch ex As Exception
            MessageBox.Show(ex.Message, "seleccionarAccesoPredefinido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub escribirAccesoPredefinido()
        Try

            'borramos el fichero y creamos con texto del oculto
            ' The one-argument DeleteFile also deletes permanently; Mono's runtime sends the
            ' three-argument one to DeleteDirectory, which fails on a file.
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "\gest_bd.cfg")
            Dim texto As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath + "\$gest_bd.cfg")
            ' The file was just deleted, so AppendText creates it again holding exactly the text
            ' of $gest_bd.cfg.
            Dim escribir As StreamWriter = File.AppendText(My.Application.Info.DirectoryPath + "\gest_bd.cfg")
            escribir.Write(texto)
            escribir.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "escribirAccesoPredefinido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class
