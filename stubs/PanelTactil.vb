' Sustituto de la librería PanelTactil del fabricante, que no se puede obtener aquí.
' Sólo contiene los tipos que usa el proyecto; hoy no llama a ningún miembro.
Namespace Global.PanelTactil
    Public Class PanelTactil
        Inherits System.Windows.Forms.Panel
    End Class

    Public Class ObjetoPanel
    End Class
End Namespace
