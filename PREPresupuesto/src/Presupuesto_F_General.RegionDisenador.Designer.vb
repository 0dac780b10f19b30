Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region " Código generado por el Diseñador de Windows Forms "

#End Region

End Class
End Namespace
