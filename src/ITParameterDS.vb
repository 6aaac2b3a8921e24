Partial Class ITParameterDS
    Partial Public Class InfoTechParameterDataTable
    End Class

End Class
