' Sustituto de la librería Utilidades del fabricante, que no se puede obtener aquí.
' Sólo contiene los tipos que usa el proyecto; hoy no llama a ningún miembro.
Namespace Global.Utilidades
    Public Class ConexionBD
    End Class

    Public Class Redimensionar
    End Class

    Public Class Colorear
    End Class

    Public Class VariablesIniciales
    End Class

    Public Class Idiomas
    End Class
End Namespace
