' Saves a new task type from a dialog. It computes the next type ID into txt_TipTarea_0 and
' inserts the type. It then inserts a 'NO DEFINIDO' task under it and closes the form. Both IDs
' are the highest existing ID plus one.
Imports System.Windows.Forms
Public Class AddTipTarea
    Dim ngsql As New NEGFichas.General

    Private Sub AddTipTarea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
     

    End Sub

    Private Sub Btn_okNewTipTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_okNewTipTarea.Click, TBtnAceptar.Click
        Dim uID As Integer
        If Me.txt_TipTarea_1.Text = "" Then
            MsgBox("DEBE TENER UNA DESCRIPCION EL TIPO DE TAREA, PARA PODER SER GUARDADO", MsgBoxStyle.Information, "ERROR AL GUARDAR")

        Else

            ' Must run before both inserts, because each one reads the ID this call writes into
            ' txt_TipTarea_0.
            siguienteTipTarea()

            'agrega el tip tarea
            ngsql.EjecutarSQL("INSERT INTO TIPTAREA (IDTIPTAREA, DESTIPTAREA) " & _
                        "VALUES(" & txt_TipTarea_0.Text & ", '" & _
                                    Replace(txt_TipTarea_1.Text, "'", "''") & "')", NEGGeneral.General.tipoAcceso.Normal)

            'crea la tarea no definida para el tiptarea
            uID = siguienteTarea()
            ngsql.EjecutarSQL("INSERT INTO TAREA (IDTAREA, DESTAREA, IDTIPTAREA) " & _
                      "VALUES(" & uID & ", 'NO DEFINIDO', " & _
                                  txt_TipTarea_0.Text & ")", NEGGeneral.General.tipoAcceso.Normal)

            txt_TipTarea_0.Text = ""
            txt_TipTarea_1.Text = ""

        End If
        ' Also runs after the empty-description message, so the dialog closes without saving.
        Me.Close()
    End Sub

    Private Sub Btn_noNewTipTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_noNewTipTarea.Click, TBtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub siguienteTipTarea()
        Dim maxRow As DataTable
        maxRow = ngsql.EjecutarSelect("SELECT IDTIPTAREA FROM TIPTAREA ORDER BY IDTIPTAREA DESC", NEGGeneral.General.tipoAcceso.Normal)
        If maxRow.Rows.Count < 1 Then
            txt_TipTarea_0.Text = 0
        Else
            ' Rows are sorted descending, so row 0 holds the highest ID: if it is 7, the new type
            ' gets 8.
            txt_TipTarea_0.Text = maxRow.Rows(0)(0) + 1
        End If

    End Sub

    ''' <summary>
    ''' Same max-plus-one rule as siguienteTipTarea, but it returns the value; an empty TAREA table
    ''' yields 0.
    ''' </summary>
    Private Function siguienteTarea()
        Dim maxRow As DataTable = ngsql.EjecutarSelect("SELECT IDTAREA FROM TAREA ORDER BY IDTAREA DESC", NEGGeneral.General.tipoAcceso.Normal)
        If maxRow.Rows.Count < 1 Then Return 0
        Dim estrat As Integer = maxRow.Rows(0)(0) + 1
        Return estrat
    End Function

End Class
