Imports System.Windows.Forms
Imports Xunit

Public Class PruebasInicio
    'Arranque: la ventana principal, tal como la crea el programa, se abre con sus controles
    <Fact>
    Public Sub VentanaPrincipalSeAbreConSusControles()
        Dim f = PackSPA.My.MyProject.Forms.frm_Principal
        f.Show()
        Try
            Assert.True(f.Visible)
            Assert.Equal("PackSPA", f.Text)
            For Each c As Control In {f.cmdNuevo, f.txtcodigo, f.lbIdiomas, f.panelSeccionesMto}
                Assert.Same(f, c.FindForm())
            Next
            Assert.Equal({"CodigoCliente", "Nombre", "Precio"},
                         f.grid_PackSPA.Columns.Cast(Of DataGridViewColumn).Select(Function(col) col.HeaderText))
        Finally
            f.Close()
        End Try
    End Sub
End Class
