''' <summary>
''' Lets the user pick header and footer images for a report, preview them, choose the report to
''' attach them to, and clear that report's stored header/footer rows before saving. Each browse
''' button loads the chosen file into its preview panel and then passes the path to
''' ConversionImagen, which reads the file's bytes and sends them to an upload procedure keyed by
''' the inherited idTabla. The two view buttons reload the image from the path kept in the matching
''' text box. The report id chosen through the search dialog is the value validarDatosTab later
''' reads to find and delete the existing rows.
''' </summary>
Public Class CabeceraPieInforme_F_General
    ''' <summary>
    ''' Shared data-access object, used both for the upload procedures and for the select and delete
    ''' statements in validarDatosTab.
    ''' </summary>
    Dim negficha As New NEGFichas.General

    Private Sub CabeceraPieInforme_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tipoFormularioFicha = "normal"
    End Sub

    Private Sub BtnExplorarImgCab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExplorarImgCab.Click
        Try
            OpenFileDialog1.Title = "Buscar Imagen"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Image Files (JPEG,GIF,BMP,PNG,ICO)|*.jpg;*.jpeg;*.gif;*.bmp;*.png;*ico "
            OpenFileDialog1.Multiselect = False
            ' The dialog result is not checked, so if it is cancelled FileName stays empty and
            ' Image.FromFile throws, which the Catch below reports.
            OpenFileDialog1.ShowDialog()

            text_2.Text = OpenFileDialog1.FileName
            ' The old image is kept so it can be disposed only after the new one is in place;
            ' Image.FromFile holds its file open until disposal, so this also releases the
            ' previous file.
            Dim anterior As Image = Cabecera.BackgroundImage
            Cabecera.BackgroundImage = Image.FromFile(text_2.Text)
            If anterior IsNot Nothing Then anterior.Dispose()
            Cabecera.BackgroundImageLayout = ImageLayout.Stretch
            ' The preview is set before the upload, so the panel shows the image even if the
            ' upload then fails.
            ConversionImagen(text_2.Text, "CABECERA")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnExplorarImgCab_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Any pOrigen other than "CABECERA" is sent to the footer procedure.
    ''' </summary>
    Public Sub ConversionImagen(ByVal pRutaFoto As String, ByVal pOrigen As String)
        Try

            Dim _rutaOrigen As String
            Dim mifoto As IO.FileStream

            Dim _Procedimiento As String
            If pOrigen = "CABECERA" Then
                _Procedimiento = "UPLOADCABECERA"

            Else
                _Procedimiento = "UPLOADPIE"
            End If

            _rutaOrigen = pRutaFoto

            mifoto = New IO.FileStream(_rutaOrigen, IO.FileMode.OpenOrCreate, IO.FileAccess.Read)
            ' VB array bounds are inclusive, so a 2048-byte file gives b(2047), which holds
            ' exactly 2048 bytes.
            Dim b(CInt(mifoto.Length) - 1) As Byte
            mifoto.Read(b, 0, CInt(mifoto.Length))
            mifoto.Close()
            mifoto = Nothing

            ' The bytes are sent together with the inherited idTabla, so this call depends on that
            ' value being set for the current record.
            negficha.EjecutarProcedimientoAlmacenado(_Procedimiento, b, idTabla, NEGGeneral.General.tipoAcceso.Consulta)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ConversionImagenARB", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnExplorarImgPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExplorarImgPie.Click
        Try
            OpenFileDialog1.Title = "Buscar Imagen"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Image Files (JPEG,GIF,BMP,PNG,ICO)|*.jpg;*.jpeg;*.gif;*.bmp;*.png;*ico "
            OpenFileDialog1.Multiselect = False
            OpenFileDialog1.ShowDialog()
            text_5.Text = OpenFileDialog1.FileName
            Dim anterior As Image = Pie.BackgroundImage
            Pie.BackgroundImage = Image.FromFile(text_5.Text)
            If anterior IsNot Nothing Then anterior.Dispose()
            Pie.BackgroundImageLayout = ImageLayout.Stretch

            ' Same sequence as the header button, but the footer path lives in text_5 and is
            ' uploaded with "PIE".
            ConversionImagen(text_5.Text, "PIE")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnExplorarImgPie_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnVerCabecera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerCabecera.Click

        ' Only the stored path is checked here; the image is reloaded from disk, so a file moved
        ' since it was browsed will throw, and this handler has no Try.
        If text_2.Text <> "" Then
            Cabecera.BringToFront()
            Dim anterior As Image = Cabecera.BackgroundImage
            Cabecera.BackgroundImage = Image.FromFile(text_2.Text)
            If anterior IsNot Nothing Then anterior.Dispose()
            Cabecera.BackgroundImageLayout = ImageLayout.Stretch

            LabelPicture.Text = "Cabecera"
        Else
            MessageBox.Show("Busque una imagen que poder visualizar.", "Error al visualizar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub BtnVerPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerPie.Click
        If text_5.Text <> "" Then
            Pie.BringToFront()
            Dim anterior As Image = Pie.BackgroundImage
            Pie.BackgroundImage = Image.FromFile(text_5.Text)
            If anterior IsNot Nothing Then anterior.Dispose()
            Pie.BackgroundImageLayout = ImageLayout.Stretch

            LabelPicture.Text = "Pie"
        Else
            MessageBox.Show("Busque una imagen que poder visualizar.", "Error al visualizar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnBuscarInformes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarInformes.Click
        ' The search form runs the PBuscar_cfgInforme query and shows its rows in a grid for the
        ' user to pick one.
        Dim f_buscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.cargarGrid, "PBuscar_cfgInforme 0, ''", "Seleccione un informe", tabla)

        f_buscar.ShowDialog(Me)
        ' Column 0 of the chosen row becomes the report id that validarDatosTab reads, and column
        ' 1 becomes the external name.
        If f_buscar.FilaADevolver IsNot DBNull.Value Then
            TxtCabeceraPieInformeInf_2.Text = f_buscar.FilaADevolver(0).ToString
            TxtNomExterno_0.Text = f_buscar.FilaADevolver(1).ToString

        End If
    End Sub

    Private Sub TBtnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub TBtnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Me.Close()
    End Sub

#Region "validarDatosTab"
    Public Overrides Function validarDatosTab() As Boolean

        Dim retorno As Boolean = True
        Try
            ' Only the CABECERAPIEINFORMEINF relation does any work; every other value falls
            ' through and returns True.
            Dim _case As String = tablaRel.ToUpper.ToString
            Select Case _case
                Case "CABECERAPIEINFORMEINF"

                    ' The implicit conversion throws on empty or non-numeric text, and the Catch
                    ' then handles it.
                    Dim _idCfgInforme As Integer = TxtCabeceraPieInformeInf_2.Text
                    Dim dtCabeceraPieInformeInfRest As New DataTable
                    Dim _idCabeceraPieInformeInf As Integer

                    dtCabeceraPieInformeInfRest = negficha.EjecutarSelect("SELECT * FROM CabeceraPieInformeInf WHERE idCfgInforme=" & _idCfgInforme, NEGGeneral.General.tipoAcceso.Consulta)

                    If dtCabeceraPieInformeInfRest.Rows.Count > 0 Then
                        ' Each existing row for the report is deleted one by one by its own id, so
                        ' the table holds none for that report before new data is saved.
                        For i As Integer = 0 To dtCabeceraPieInformeInfRest.Rows.Count - 1
                            _idCabeceraPieInformeInf = dtCabeceraPieInformeInfRest.Rows(i).Item("idCabeceraPieInformeInf")

                            negficha.EjecutarSelect("DELETE FROM CabeceraPieInformeInf WHERE idCabeceraPieInformeInf=" & _idCabeceraPieInformeInf, NEGGeneral.General.tipoAcceso.Consulta)

                        Next
                        retorno = True

                    Else
                        retorno = True

                    End If
            End Select

            ' Every path that finishes returns True; after an exception the function ends without
            ' a Return and yields the default False.
            Return retorno
        Catch ex As Exception
            MessageBox.Show(ex.Message, "validarDatosTab", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function
#End Region
End Class
