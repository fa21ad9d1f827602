Partial Class KING_BESTELADVIEZEN
End Class
