Partial Class KING_STAFFELTABELLEN

    Partial Class STAFFELTABELDataTable

    End Class

End Class
