Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

End Class
End Namespace
