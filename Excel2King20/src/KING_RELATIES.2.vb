Partial Class KING_RELATIES


    Partial Class NAW_VERZENDADRESSENDataTable

    End Class

    Partial Class CP_VRIJERUBRIEKDataTable

    End Class

End Class
