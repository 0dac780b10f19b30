' Lists residents' contact persons in grid GC, with names, phone, relationship type and SI/NO
' flags for responsible, guardian and defender. The field estado picks which query cargarGrid
' runs: "LOAD" returns the whole join, while "FILTER" keeps only rows for the resident id held in
' txtPrePersonasContacto_0. The search button fills that id from FRMBuscar and switches to FILTER.
' The clear button returns to LOAD and empties both text boxes. Each handler sets estado before
' calling cargarGrid.
Imports NEGGeneral
Imports NEGFichas
Imports PREHerramientaBuscar

Public Class PREPersonasContacto
    ''' <summary>
    ''' Holds "LOAD" or "FILTER"; with any other value cargarGrid leaves dt as Nothing and the grid
    ''' is bound to Nothing.
    ''' </summary>
    Dim estado As String
    Dim ngsql As New NEGFichas.General
    Dim frmBusqueda As FRMBuscar

#Region "Metodos"

    Private Sub PREPersonasContacto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        estado = "LOAD"
        cargarGrid()
    End Sub

    Private Sub cargarGrid()
        Dim dt As DataTable
        ' Both branches run the same SELECT, and FILTER only appends a WHERE on the resident id.
        Select Case estado
            Case "LOAD"
                ' The nested RIGHT OUTER JOINs keep every RlResFam row, so a link still appears
                ' when its resident or contact is missing. A familiar's name shows only if it has
                ' a FamContacto row. Flag value 1 becomes 'SI' and anything else, NULL included,
                ' becomes 'NO'. Under SQL Server's default NULL concatenation, a NULL name part
                ' makes the whole name NULL.
                dt = ngsql.EjecutarSelect("SELECT    Residente.Nombre + ' ' + Residente.Apellido1 + ' ' + Residente.Apellido2 AS Residente," & _
                                          "    Familiar.Nombre + ' ' + Familiar.Apellido1 + ' ' + Familiar.Apellido2 as 'Persona de contacto',    NumTelefono," & _
                                          "    TipParentesco.DesTipParentesco," & _
                                          "    CASE WHEN RlResFam.Responsable = 1 THEN 'SI' ELSE 'NO' END AS Responsable," & _
                                          "    CASE WHEN RlResFam.Tutor = 1 THEN 'SI' ELSE 'NO' END AS Tutor," & _
                                          "    CASE WHEN RlResFam.Defensor = 1 THEN 'SI' ELSE 'NO' END AS Defensor," & _
                                          "    Residente.idResidente," & _
                                          "    Familiar.idFamiliar," & _
                                          "    Residente.EstadoResidente FROM FamContacto INNER JOIN" & _
                                           "       Familiar ON FamContacto.idFamiliar = Familiar.idFamiliar RIGHT OUTER JOIN" & _
                                           "       Residente RIGHT OUTER JOIN" & _
                                           "       RlResFam ON Residente.idResidente = RlResFam.idResidente ON Familiar.idFamiliar = RlResFam.idFamiliar LEFT OUTER JOIN" & _
                                           "       TipParentesco ON RlResFam.idTipParentesco = TipParentesco.idTipParentesco LEFT OUTER JOIN" & _
                                           "       TipIdentificacion ON Familiar.idTipIdentificacion = TipIdentificacion.idTipIdentificacion ", NEGGeneral.General.tipoAcceso.SQLServer)
            Case "FILTER"
                ' Val reads the leading number of the text and CLng turns it into a whole number,
                ' so "12" gives "=12" and empty or non-numeric text gives "=0". Only digits reach
                ' the SQL.
                dt = ngsql.EjecutarSelect("SELECT    Residente.Nombre + ' ' + Residente.Apellido1 + ' ' + Residente.Apellido2 AS Residente," & _
                                          "    Familiar.Nombre + ' ' + Familiar.Apellido1 + ' ' + Familiar.Apellido2 as 'Persona de contacto',    NumTelefono," & _
                                          "    TipParentesco.DesTipParentesco," & _
                                          "    CASE WHEN RlResFam.Responsable = 1 THEN 'SI' ELSE 'NO' END AS Responsable," & _
                                          "    CASE WHEN RlResFam.Tutor = 1 THEN 'SI' ELSE 'NO' END AS Tutor," & _
                                          "    CASE WHEN RlResFam.Defensor = 1 THEN 'SI' ELSE 'NO' END AS Defensor," & _
                                          "    Residente.idResidente," & _
                                          "    Familiar.idFamiliar," & _
                                          "    Residente.EstadoResidente FROM FamContacto INNER JOIN" & _
                                           "       Familiar ON FamContacto.idFamiliar = Familiar.idFamiliar RIGHT OUTER JOIN" & _
                                           "       Residente RIGHT OUTER JOIN" & _
                                           "       RlResFam ON Residente.idResidente = RlResFam.idResidente ON Familiar.idFamiliar = RlResFam.idFamiliar LEFT OUTER JOIN" & _
                                           "       TipParentesco ON RlResFam.idTipParentesco = TipParentesco.idTipParentesco LEFT OUTER JOIN" & _
                                           "       TipIdentificacion ON Familiar.idTipIdentificacion = TipIdentificacion.idTipIdentificacion " & _
                                           "WHERE  rlresfam.idresidente =" & CLng(Val(txtPrePersonasContacto_0.Text)).ToString(), NEGGeneral.General.tipoAcceso.SQLServer)
        End Select
        ' Rebinding replaces the grid's rows on every call.
        GC.DataSource = dt
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Dim _TableName As String
        Dim _ColDesc As String
        Dim _Sql As String
        Dim _FrmBuscar As FRMBuscar
        _TableName = "RESIDENTE"
        _ColDesc = "RESIDENTE"
        _Sql = "SELECT IDRESIDENTE, NOMBRE + ' ' + APELLIDO1 + ' ' + APELLIDO2 AS RESIDENTE FROM RESIDENTE "
        ' "idRESIDENTE" names the id column and "RESIDENTE" matches the description alias in _Sql.
        _FrmBuscar = New FRMBuscar("id" & _TableName, _ColDesc, _Sql, "", "", Nothing)
        _FrmBuscar.ShowDialog(Me)
        ' An empty id means nothing was chosen, and both text boxes keep their earlier values.
        If (_FrmBuscar.DevolverColID <> "") Then
            'Asignar valores
            Me.txtPrePersonasContacto_0.Text = _FrmBuscar.DevolverColID
            Me.txtPrePersonasContacto_1.Text = _FrmBuscar.DevolverColDesc
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' after its values are read.
        _FrmBuscar.Dispose()
        ' This tests the text box rather than the dialog result, so cancelling after an earlier
        ' pick filters again by the old id.
        If Me.txtPrePersonasContacto_0.Text <> "" Then
            estado = "FILTER"
            cargarGrid()
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        estado = "LOAD"
        cargarGrid()
        Me.txtPrePersonasContacto_0.Text = ""
        Me.txtPrePersonasContacto_1.Text = ""
    End Sub
#End Region


End Class
