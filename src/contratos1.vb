Partial Public Class contratos
    Partial Class PARTIDASUNIVDataTable

    End Class

    Partial Class CONTRATOSDataTable

    End Class

End Class
