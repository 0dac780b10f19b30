Imports NEGGeneralAdvGrid
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.BandedGrid

Public Class TablasTip

    ''' <summary>
    ''' Runs the query and returns a newly created grid bound to the resulting table. The grid has
    ''' no parent control yet, so the caller must place it.
    ''' </summary>
    Public Function CargarGRIDTip(ByVal STRSql As String) As GridControl
        Dim m_Tabla As DataTable = New DataTable
        Dim m_Grid As GridControl = New GridControl
        Dim objSql As New SQL


        m_Tabla = objSql.EjecutarSelect(STRSql, NEGGeneralAdvGrid.Grid.tipoAcceso.acsSegu)
        m_Grid.DataSource = m_Tabla

        Return m_Grid

    End Function

End Class
