Public Class TransformadorDadesPrestecs

End Class
