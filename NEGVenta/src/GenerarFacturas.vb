' Supports invoice generation on top of General: it reports which selected invoices already have
' collection rows in GstCobro, and it moves a list of invoice headers to state 1.
Imports System.Windows.Forms

Public Class GenerarFacturas
    Inherits NEGVenta.General
    ''' <summary>
    ''' Set by ComprobarSiEsFacturaGenerada; True once any selected invoice has a GstCobro row.
    ''' </summary>
    Public FacturaGenerada As Boolean
    Public Function ComprobarSiEsFacturaGenerada(ByVal dtFilasSeleccionadas As DataTable) As String
        Dim mensaje As String = ""
        Try
            FacturaGenerada = False

            ' Loads every distinct invoice id that has a collection row, then each selected row is
            ' compared against all of them, so the cost grows with both counts.
            DtDatos = NGSQL.EjecutarSelect(" SELECT DISTINCT idFaVenta " & _
                                           " FROM GstCobro ")
            Dim y As Integer
            Dim x As Integer

            For y = 0 To dtFilasSeleccionadas.Rows.Count - 1

                For x = 0 To DtDatos.Rows.Count - 1

                    ' Ids are compared as text, and each match adds "· NumOficial" on its own
                    ' line, so an empty result means no selected invoice was found in GstCobro.
                    If dtFilasSeleccionadas.Rows(y)("idFaVenta").ToString = DtDatos.Rows(x)("idFaVenta").ToString Then

                        mensaje &= " " & "" & "" & "·" & " " & dtFilasSeleccionadas.Rows(y)("NumOficial").ToString & " " & vbNewLine

                        FacturaGenerada = True
                    End If

                Next x
            Next y
            Return mensaje
        Catch ex As Exception
            ' On error the exception goes to the caller. FacturaGenerada keeps whatever was found
            ' before the failure.
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Takes comma-separated header ids such as "12, 15" and sets each listed FaVenta to state 1 in
    ''' a single IN statement.
    ''' </summary>
    Public Sub EstadoCabeceraFactura(ByVal pcadenaidCabecerasInsertadas As String)
        Try
            Dim idsCabeceras As New List(Of String)
            For Each idCabecera As String In pcadenaidCabecerasInsertadas.ToString.Split(","c)
                ' Each piece must parse as an Integer after trimming; otherwise the exception is
                ' shown and no update runs.
                idsCabeceras.Add(Integer.Parse(idCabecera.Trim).ToString)
            Next
            NGSQL.EjecutarSelect(" UPDATE FaVenta " & _
                                 " SET idTipEstadoFaVenta = 1 " & _
                                 " WHERE (idFaVenta" & _
                                 " IN( " & String.Join(",", idsCabeceras) & " ) )")
        Catch ex As Exception
            MessageBox.Show("LINEA NUMERO: " & vbNewLine & ex.Message, "EstadoLineasFactura", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
End Class
