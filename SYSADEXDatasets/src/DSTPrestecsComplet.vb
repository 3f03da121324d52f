Partial Class DSTPrestecsComplet
End Class
