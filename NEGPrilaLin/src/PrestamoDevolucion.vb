' Records returned quantities against PRSLINEA lines. The constructor stores the source line table
' name and the selected rows in inherited fields. EjecutarProceso then calls the inherited
' RecorrerLineas, followed by ActualizarPrestamos. For each selected row, ActualizarPrestamos
' moves the returned quantity from the line's pending amount to its returned total, passes it to
' Almacen.ActualizarStock for the row's store, and logs it as DEVUELTO.
Imports NEGGeneral.General

Public Class PrestamoDevolucion
    Inherits PrilaLin

    Private dtregistros As New DataTable
    ''' <summary>
    ''' Errors are only shown in a message box, so the object is still built even when a field
    ''' assignment fails.
    ''' </summary>
    Public Sub New(ByVal ptablaLinOri As String, ByVal pdtFilaseleccionadas As DataTable)
        Try
            tablaLinOri = ptablaLinOri
            dtFilasSeleccionadas = pdtFilaseleccionadas

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Public Sub EjecutarProceso()
        RecorrerLineas()
        ActualizarPrestamos()
    End Sub
    Private Sub ActualizarPrestamos()
        Dim cantidadDevuelta As Double = 0

        ' Devolver al almacen origen utilizando 
        Dim drFila As DataRow
        Dim idAlmacen, idMaterial, idPrsLinea As Integer
        Dim nAlmacen As New NEGFichas.Almacen
        Try
            For Each drFila In dtFilasSeleccionadas.Rows
                ' Dots become commas before the implicit conversion to Double, which uses the
                ' current culture, so with a comma decimal separator "3.5" reads as 3.5.
                cantidadDevuelta = Replace(drFila("CantidadValida").ToString, ".", ",")

                idPrsLinea = CInt(CDbl(drFila("idPrsLinea")))
                idAlmacen = CInt(CDbl(drFila("idAlmacen")))
                idMaterial = CInt(CDbl(drFila("idMaterial")))

                Dim dtPrs As New DataTable
                dtPrs = negFichas.EjecutarSelect("SELECT * FROM PRSLINEA WHERE idPrsLinea=" & idPrsLinea, tipoAcceso.usuario)
                Dim cantidadPendiente As Double
                Dim cantidadDevueltaTotal As Double
                ' A null column counts as zero. For example, CantPteServir 10, CantTrasDev 2 and a
                ' returned 3.5 give a pending amount of 6.5 and a returned total of 5.5.
                If dtPrs.Rows.Count > 0 Then
                    If IsDBNull(dtPrs.Rows(0).Item("CantTrasDev")) Then
                        cantidadDevueltaTotal = 0 + cantidadDevuelta
                    Else
                        cantidadDevueltaTotal = CDbl(dtPrs.Rows(0).Item("CantTrasDev")) + cantidadDevuelta
                    End If

                    If IsDBNull(dtPrs.Rows(0).Item("CantPteServir")) Then
                        cantidadPendiente = 0 - cantidadDevuelta
                    Else
                        cantidadPendiente = CDbl(dtPrs.Rows(0).Item("CantPteServir")) - cantidadDevuelta
                    End If

                End If

                cadenaSQL = " UPDATE PRSLINEA " & _
                " SET CantPteServir=" & negFichas.FormatoSql(cantidadPendiente) & "," & _
                "  CantTrasDev=" & negFichas.FormatoSql(cantidadDevueltaTotal) & " " & _
                " WHERE idPrsLinea= " & idPrsLinea & " "
                negFichas.EjecutarSQL(cadenaSQL, tipoAcceso.usuario)

                nAlmacen.ActualizarStock(idMaterial, drFila("DesLinea"), idAlmacen, cantidadDevuelta)
                InsertarSeguimiento("DEVUELTO", idPrsLinea, -1, -1, cantidadDevuelta)

            Next
        Catch ex As Exception
            ' The first failing row ends the loop, and rows already handled keep their updates,
            ' stock changes and tracking entries.
            MessageBox.Show(ex.Message, "ActualizarPrestamos", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

  
End Class
