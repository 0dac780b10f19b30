''' <summary>
''' Stores the folder path for Cuaderno 19 files. The browse button fills the text box from a folder
''' dialog, and saving writes that path into EmpContabilidad row 1, then closes the form. When
''' Empresa is empty, saving first creates a default company.
''' </summary>
Public Class PRERutaC19
    Dim negFicha As New NEGFichas.General

    Private Sub TBtnGuardar_Click(sender As Object, e As EventArgs) Handles TBtnGuardar.Click
        comprobarRutaC19()
    End Sub

    Private Sub comprobarRutaC19()
        ' Only an exactly empty text is rejected; a path made of spaces still goes on to be saved.
        If TxtRutaC19.Text = "" Then
            MessageBox.Show("El campo 'Ruta Cuaderno 19' es obligatorio.", "Ruta Cuaderno 19 - Información incompleta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            guardarRuta()
        End If
    End Sub

    Private Sub guardarRuta()
        Dim dtDatos As New DataTable
        Dim dtEmp As New DataTable
        'CODIGO PARA SACAR EL DATASET
        dtDatos = negFicha.EjecutarSelect("SELECT * FROM Empresa", NEGGeneral.General.tipoAcceso.SoloLectura)
        ' EmpContabilidad is only read when Empresa has at least one row; otherwise the else
        ' branch creates both rows with id 1.
        If dtDatos.Rows.Count > 0 Then
            dtEmp = negFicha.EjecutarSelect("SELECT * FROM EmpContabilidad", NEGGeneral.General.tipoAcceso.SoloLectura)
            If dtEmp.Rows.Count > 0 Then
                ' Single quotes are doubled so they stay inside the SQL literal, e.g. C:\O'Neil
                ' becomes C:\O''Neil.
                negFicha.EjecutarSQL("UPDATE EmpContabilidad SET DirRutaCuaderno19='" & Replace(TxtRutaC19.Text, "'", "''") & "' WHERE idEmpContabilidad=1", NEGGeneral.General.tipoAcceso.SoloLectura)
                Me.Close()
            Else
                negFicha.EjecutarSQL("INSERT INTO EmpContabilidad (idEmpContabilidad, idEmpresa, DirRutaCuaderno19) VALUES(1, 1, '" & Replace(TxtRutaC19.Text, "'", "''") & "')", NEGGeneral.General.tipoAcceso.SoloLectura)
                Me.Close()
            End If
        Else
            MessageBox.Show("No existe ningun dato de empresa. Se va a crear una empresa por defecto. " & vbCrLf &
                            "Revise más tarde los datos de empresa en: Mantenimiento -> Empresa -> Empresa", "Empresa no definida", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The default company takes id 1, the idEmpresa that the next insert links to.
            negFicha.EjecutarSQL("INSERT INTO Empresa (idEmpresa, Nombre, RazonSocial) VALUES(1, 'EMPRESA POR DEFECTO', 'EMPRESA POR DEFECTO')", NEGGeneral.General.tipoAcceso.SoloLectura)
            negFicha.EjecutarSQL("INSERT INTO EmpContabilidad (idEmpContabilidad, idEmpresa, DirRutaCuaderno19) VALUES(1, 1, '" & Replace(TxtRutaC19.Text, "'", "''") & "')", NEGGeneral.General.tipoAcceso.SoloLectura)
            Me.Close()
        End If
    End Sub

    Private Sub BtnExplorar_Click(sender As Object, e As EventArgs) Handles BtnExplorar.Click
        With ExplorarPC
            ' The dialog starts at the computer root and offers no button for creating a folder.
            .RootFolder = System.Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = False
            .Description = "Selecciona la ruta de generación del cuaderno 19"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                TxtRutaC19.Text = .SelectedPath
            End If
        End With
    End Sub
End Class
