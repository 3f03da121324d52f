''' <summary>
''' Declares a public class with no fields, properties or methods, so every instance holds no state.
''' </summary>
Public Class MetadadesPersona

#Region " Constructor "


#End Region

End Class
