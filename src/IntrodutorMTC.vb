Public Class IntrodutorMTC

End Class
