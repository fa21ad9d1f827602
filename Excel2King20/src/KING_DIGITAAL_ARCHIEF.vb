Partial Class KING_DIGITAAL_ARCHIEF

    Partial Public Class DIGITAAL_ARCHIEFDataTable
    End Class

    Partial Public Class DIGITAAL_ARCHIEFSTUKDataTable
    End Class

End Class
