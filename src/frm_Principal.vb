' Builds the layout of the program's main window and holds the state that its logic shares: a
' database connection, two copies of the services data, the position within a client's packs, and
' language settings. InitializeComponent creates every control, then docks them into a header, a
' bottom command bar, a left section panel, a right session-editing panel and a centre area with
' the pack's fields and grids. The order of each AddRange matters because WinForms docks a
' container's children from the last one added to the first. Dispose releases the component
' container before the base form.
Imports System.ComponentModel
Imports System.Data.OleDb '
Imports System.Resources  ' Para Idiomas. Gestión de archivos de recursos
Imports System.Globalization    ' Para Idiomas. Para utilizar CultureInfo
Imports System.Threading       ' Para Idiomas
Imports System.Drawing.Graphics

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Principal
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

    'Variables formulario
    Private bModificar As Boolean
    Private modificadorFormatoImagen As String

    Private giSeccion As Integer
    Private conex As Utilidades.ConexionBD 'conexión con el servidor SQL Server
    Private dsServicios As DataSet 'Conjunto de datos con la tabla Servicios, contenido de la base de datos sin modificaciones. Para refrescar tabla servicios.
    Private dsCliente As DataSet 'Conjunto de datos con la tabla Servicios, contenido en Servicios una vez añadidos los servicios del cliente y modificaciones.
    Private ModificandoServicios As Boolean 'es verdadero cuando se están modificando los servicios que seleccionar. 
    'Cuando es falso significa que se están leyendo los servicios de un cliente de la base de datos, pero no se está modificando/añadiendo.

    Private codClienteActual As String 'contendrá el código de cliente cuando éste sea leido, o añadido/modificado, así sabemos con qué código de cliente se entra en la sección servicios.
    ''' <summary>
    ''' Held as a Long while codClienteActual is a String, so moving a code between the two needs a
    ''' numeric conversion.
    ''' </summary>
    Private cliente_Oldcod As Long 'Código del cliente, con el que se accedió en primer lugar, por si se modifica podamos cambiarlo en la base de datos.

    Private codCli As String 'Por si queremos mostrar el codigo del cliente en vez del nombre
    Private PrimerPack As Boolean 'utilizado en la sección consulta/modificación/borrado para determinar si estamos en el primer pack (cliente)
    Private UltimoPack As Boolean 'utilizado en la sección consulta/modificación/borrado para determinar si estamos en el último pack (cliente)
    Private NumeroPacks As Long 'utilizado en la sección consulta/modificación/borrado para determinar cuantos packs tiene el cliente
    ''' <summary>
    ''' For a client with five packs, the third one shown would be held here as "3/5".
    ''' </summary>
    Private posicionActual As String 'Para guardar la "posicion actual/total packs" del cliente y mostrarlo en el cuadro de secciones del pack
    Private nombre_cliente As String

    ''' <summary>
    ''' Saved so that the Nuevo button's background can be restored after it is recoloured.
    ''' </summary>
    Dim cfgbuttonNuevo_backColor As Color 'Para almacenar color de fondo del botón Nuevo y cambiar al original 

    ''' <summary>
    ''' InitializeComponent does not create this object, so it stays Nothing and raises no events
    ''' until it is assigned.
    ''' </summary>
    Friend WithEvents objpanel_Secc_Mto As PanelTactil.ObjetoPanel

    Private m_cmdcliente As OleDb.OleDbConnection 'Almacenará la conexión con la bd Cliente_Pack
    Private m_cmdpack As OleDb.OleDbConnection
    Private redimensionar As Utilidades.Redimensionar
    Private colorear As Utilidades.Colorear
    Private Variables As Utilidades.VariablesIniciales

    Dim rutaBD As String        'Ruta donde se guarda la BD
    Dim servidorBD As String    'Servidor de la BD
    Dim puertoBD As Double      'Puerto para conexión con base de datos
    Dim puertoCom As Double
    Dim ConexionBD As String    'Cadena de conexión
    Dim ConexionVirtual As String   'Conexión con el teclado virtual
    Dim SQLactiva As String          'Sentencia que se usara en la conexion

    Dim mIdioma As Utilidades.Idiomas       'Var. para gestionar Idiomas
    ''' <summary>
    ''' Shared, so every instance of the form sees the same reference.
    ''' </summary>
    Private Shared m_Principal As frm_Principal

    ''' <summary>
    ''' Created first in InitializeComponent and passed to tmrIdiomas, so disposing the container
    ''' also disposes the timer.
    ''' </summary>
    Dim components As System.ComponentModel.IContainer

    Friend WithEvents tmrIdiomas As System.Windows.Forms.Timer

    ''' <summary>
    ''' Each zoom label is docked to the right of the header and is 40 pixels wide, paired with an
    ''' fr_Zoom button of the same width.
    ''' </summary>
    Friend WithEvents LblInfo_Zoom3 As System.Windows.Forms.Label
    Friend WithEvents LblInfo_Zoom4 As System.Windows.Forms.Label
    Friend WithEvents LblInfo_Zoom1 As System.Windows.Forms.Label
    Friend WithEvents lblInfo_bandera As System.Windows.Forms.Label
    Friend WithEvents LblInfo_Zoom2 As System.Windows.Forms.Label
    ''' <summary>
    ''' frHijo is added first to the form's Controls, so it is docked last. As the Fill control it
    ''' takes what the other panels leave. In a 720-pixel-high client, 64 for the header, 4 and 4
    ''' for the separators and 30 for the button bar leave 618 pixels of height. The right edge
    ''' loses 360 pixels to frModSesiones.
    ''' </summary>
    Friend WithEvents frHijo As System.Windows.Forms.Panel
    Friend WithEvents chMostrarEnCaja As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

    Friend WithEvents lblPos As System.Windows.Forms.Label
    Friend WithEvents bt_botonSig As System.Windows.Forms.Button
    Friend WithEvents bt_botonAnt As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblEjemploColor As System.Windows.Forms.Label
    Friend WithEvents picColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSegundoImpuesto As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtImpuesto As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every child of Panel1 is docked Top, and the children are added bottom-up. lblCodigo, added
    ''' last, sits at the top, followed by txtcodigo, the Nombre label and txtnombre, down to
    ''' Label24 at the bottom. A new field must go into the AddRange at the matching position.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Has three columns, CodigoCliente, Nombre and Precio, and is docked to the top of frHijo
    ''' above grid_DetallePack.
    ''' </summary>
    Friend WithEvents grid_PackSPA As System.Windows.Forms.DataGridView
    Friend WithEvents Label24 As System.Windows.Forms.Label

    Friend WithEvents txtnombre As System.Windows.Forms.TextBox 'Cuadro nombre

    Friend WithEvents Label2 As System.Windows.Forms.Label

    Friend WithEvents txtcodigo As System.Windows.Forms.TextBox 'Cuadro Codigo
    Friend WithEvents fr_SeparacionH1 As System.Windows.Forms.Panel
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Bandera As System.Windows.Forms.PictureBox

    Friend WithEvents fr_botones As System.Windows.Forms.Panel
    Friend WithEvents fm_boton As System.Windows.Forms.Panel
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents lblMensajeEliminar As System.Windows.Forms.Label
    Friend WithEvents cmdEliminar As System.Windows.Forms.Button
    Friend WithEvents cmdBuscar As System.Windows.Forms.Button
    ''' <summary>
    ''' The buttons are docked Left and added in reverse, so the bar reads from the left: Nuevo,
    ''' Buscar, Aceptar, Cancelar, Eliminar, the delete message, then Recuperar, Primero, Anterior,
    ''' Siguiente and Último. Salir is docked before Ayuda, so Salir takes the far right.
    ''' </summary>
    Friend WithEvents cmdNuevo As System.Windows.Forms.Button
    Friend WithEvents cmdRecuperar As System.Windows.Forms.Button
    Friend WithEvents cmdUltimo As System.Windows.Forms.Button
    Friend WithEvents cmdSiguiente As System.Windows.Forms.Button
    Friend WithEvents cmdAnterior As System.Windows.Forms.Button
    Friend WithEvents cmdPrimero As System.Windows.Forms.Button
    Friend WithEvents cmd_Ayuda As System.Windows.Forms.Button
    Friend WithEvents cmd_Salir As System.Windows.Forms.Button
    Friend WithEvents ImagenTitulo As System.Windows.Forms.Button
    Friend WithEvents Frame4 As System.Windows.Forms.Panel
    Friend WithEvents lbIdiomas As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The right-docked header controls are laid out from the last one added. lblDll is therefore
    ''' outermost, followed by the flag label, Bandera, Frame4, then the zoom label and button pairs
    ''' from 4 down to 1. The eight 40-pixel zoom controls take 320 pixels.
    ''' </summary>
    Friend WithEvents fr_Zoom4 As System.Windows.Forms.Button
    Friend WithEvents fr_Zoom3 As System.Windows.Forms.Button
    Friend WithEvents fr_Zoom2 As System.Windows.Forms.Button
    Friend WithEvents fr_Zoom1 As System.Windows.Forms.Button
    Friend WithEvents fr_cabecera As System.Windows.Forms.Panel
    ''' <summary>
    ''' Holds lblSeccionSeleccionada across the top and Panel2 filling the rest, and is docked at
    ''' the form's left edge between the separators.
    ''' </summary>
    Friend WithEvents panelSeccionesMto As PanelTactil.PanelTactil
    Friend WithEvents lblSeccionSeleccionada As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdModSesiones As System.Windows.Forms.Button
    ''' <summary>
    ''' Has four columns, descDia, nomServicio, Dia and codServicio, and fills the part of frHijo
    ''' not taken by the top grid, Panel1 and the two 25-pixel bottom bars.
    ''' </summary>
    Friend WithEvents grid_DetallePack As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Docked to the form's right edge with a fixed width of 360 pixels.
    ''' </summary>
    Friend WithEvents frModSesiones As System.Windows.Forms.Panel
    Friend WithEvents cmdCancelarSesiones As System.Windows.Forms.Button
    Friend WithEvents cmdAceptarSesiones As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Has two columns, codcliente and servicioNom, and is docked at the top of frModSesiones.
    ''' </summary>
    Friend WithEvents gridServicios As System.Windows.Forms.DataGridView
    Friend WithEvents CodigoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Precio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtSesiones As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents descDia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomServicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codServicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fills the middle of Panel6 between btDiaAntes and Label5 on the left and btDiaDespues on the
    ''' right; each button is 90 pixels wide.
    ''' </summary>
    Friend WithEvents lblDia As System.Windows.Forms.Label
    Friend WithEvents btDiaDespues As System.Windows.Forms.Button
    Friend WithEvents btDiaAntes As System.Windows.Forms.Button
    Friend WithEvents lblNomPack As System.Windows.Forms.Label
    ''' <summary>
    ''' Fills whatever frModSesiones leaves after its top-docked labels, grid and text box and its
    ''' two bottom buttons.
    ''' </summary>
    Friend WithEvents grid_DetallesMod As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codcliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents servicioNom As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region
    ''' <summary>
    ''' Together with fr_SeparacionH1, forms a 4-pixel strip: this one above the button bar, that
    ''' one below the header.
    ''' </summary>
    Friend WithEvents fr_SeparacionH2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDll As System.Windows.Forms.Label

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally lets the base form dispose even if disposing the container throws.
        Try
            ' The container is released only during an explicit dispose and only if it was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tmrIdiomas = New System.Windows.Forms.Timer(Me.components)
        Me.LblInfo_Zoom3 = New System.Windows.Forms.Label()
        Me.LblInfo_Zoom4 = New System.Windows.Forms.Label()
        Me.LblInfo_Zoom1 = New System.Windows.Forms.Label()
        Me.lblInfo_bandera = New System.Windows.Forms.Label()
        Me.LblInfo_Zoom2 = New System.Windows.Forms.Label()
        Me.frHijo = New System.Windows.Forms.Panel()
        Me.chMostrarEnCaja = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblPos = New System.Windows.Forms.Label()
        Me.bt_botonSig = New System.Windows.Forms.Button()
        Me.bt_botonAnt = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblEjemploColor = New System.Windows.Forms.Label()
        Me.picColor = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSegundoImpuesto = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtImpuesto = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPrecio = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.grid_PackSPA = New System.Windows.Forms.DataGridView()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtnombre = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtcodigo = New System.Windows.Forms.TextBox()
        Me.fr_SeparacionH1 = New System.Windows.Forms.Panel()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Bandera = New System.Windows.Forms.PictureBox()
        Me.fr_botones = New System.Windows.Forms.Panel()
        Me.fm_boton = New System.Windows.Forms.Panel()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.lblMensajeEliminar = New System.Windows.Forms.Label()
        Me.cmdEliminar = New System.Windows.Forms.Button()
        Me.cmdBuscar = New System.Windows.Forms.Button()
        Me.cmdNuevo = New System.Windows.Forms.Button()
        Me.cmdRecuperar = New System.Windows.Forms.Button()
        Me.cmdUltimo = New System.Windows.Forms.Button()
        Me.cmdSiguiente = New System.Windows.Forms.Button()
        Me.cmdAnterior = New System.Windows.Forms.Button()
        Me.cmdPrimero = New System.Windows.Forms.Button()
        Me.cmd_Ayuda = New System.Windows.Forms.Button()
        Me.cmd_Salir = New System.Windows.Forms.Button()
        Me.ImagenTitulo = New System.Windows.Forms.Button()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.lbIdiomas = New System.Windows.Forms.ListBox()
        Me.fr_Zoom4 = New System.Windows.Forms.Button()
        Me.fr_Zoom3 = New System.Windows.Forms.Button()
        Me.fr_Zoom2 = New System.Windows.Forms.Button()
        Me.fr_Zoom1 = New System.Windows.Forms.Button()
        Me.fr_cabecera = New System.Windows.Forms.Panel()
        Me.panelSeccionesMto = New PanelTactil.PanelTactil()
        Me.lblSeccionSeleccionada = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdModSesiones = New System.Windows.Forms.Button()
        Me.grid_DetallePack = New System.Windows.Forms.DataGridView()
        Me.frModSesiones = New System.Windows.Forms.Panel()
        Me.cmdCancelarSesiones = New System.Windows.Forms.Button()
        Me.cmdAceptarSesiones = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.gridServicios = New System.Windows.Forms.DataGridView()
        Me.CodigoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Precio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtSesiones = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.descDia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomServicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codServicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblDia = New System.Windows.Forms.Label()
        Me.btDiaDespues = New System.Windows.Forms.Button()
        Me.btDiaAntes = New System.Windows.Forms.Button()
        Me.lblNomPack = New System.Windows.Forms.Label()
        Me.grid_DetallesMod = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codcliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.servicioNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fr_SeparacionH2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDll = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.grid_PackSPA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoCliente, Me.Nombre, Me.Precio})
        Me.grid_DetallePack.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.descDia, Me.nomServicio, Me.Dia, Me.codServicio})
        Me.grid_DetallesMod.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.gridServicios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcliente, Me.servicioNom})
        Me.CodigoCliente.HeaderText = "CodigoCliente"
        Me.Nombre.HeaderText = "Nombre"
        Me.Precio.HeaderText = "Precio"
        Me.descDia.HeaderText = "descDia"
        Me.nomServicio.HeaderText = "nomServicio"
        Me.Dia.HeaderText = "Dia"
        Me.codServicio.HeaderText = "codServicio"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.codcliente.HeaderText = "codcliente"
        Me.servicioNom.HeaderText = "servicioNom"
        '
        'frm_Principal
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Text = "PackSPA"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.frHijo, Me.frModSesiones, Me.panelSeccionesMto, Me.fr_SeparacionH2, Me.fr_SeparacionH1, Me.fr_botones, Me.fr_cabecera})
        Me.frHijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frModSesiones.Dock = System.Windows.Forms.DockStyle.Right
        Me.frModSesiones.Width = 360
        Me.panelSeccionesMto.Dock = System.Windows.Forms.DockStyle.Left
        Me.fr_SeparacionH2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fr_SeparacionH2.Height = 4
        Me.fr_SeparacionH1.Dock = System.Windows.Forms.DockStyle.Top
        Me.fr_SeparacionH1.Height = 4
        Me.fr_botones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fr_botones.Height = 30
        Me.fr_cabecera.Dock = System.Windows.Forms.DockStyle.Top
        Me.fr_cabecera.Height = 64
        '
        'fr_cabecera
        '
        Me.fr_cabecera.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTitulo, Me.Label1, Me.ImagenTitulo, Me.fr_Zoom1, Me.LblInfo_Zoom1, Me.fr_Zoom2, Me.LblInfo_Zoom2, Me.fr_Zoom3, Me.LblInfo_Zoom3, Me.fr_Zoom4, Me.LblInfo_Zoom4, Me.Frame4, Me.Bandera, Me.lblInfo_bandera, Me.lblDll})
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ImagenTitulo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fr_Zoom1.Dock = System.Windows.Forms.DockStyle.Right
        Me.fr_Zoom1.Width = 40
        Me.LblInfo_Zoom1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LblInfo_Zoom1.Width = 40
        Me.fr_Zoom2.Dock = System.Windows.Forms.DockStyle.Right
        Me.fr_Zoom2.Width = 40
        Me.LblInfo_Zoom2.Dock = System.Windows.Forms.DockStyle.Right
        Me.LblInfo_Zoom2.Width = 40
        Me.fr_Zoom3.Dock = System.Windows.Forms.DockStyle.Right
        Me.fr_Zoom3.Width = 40
        Me.LblInfo_Zoom3.Dock = System.Windows.Forms.DockStyle.Right
        Me.LblInfo_Zoom3.Width = 40
        Me.fr_Zoom4.Dock = System.Windows.Forms.DockStyle.Right
        Me.fr_Zoom4.Width = 40
        Me.LblInfo_Zoom4.Dock = System.Windows.Forms.DockStyle.Right
        Me.LblInfo_Zoom4.Width = 40
        Me.Frame4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Bandera.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblInfo_bandera.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblDll.Dock = System.Windows.Forms.DockStyle.Right
        '
        'Frame4
        '
        Me.Frame4.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbIdiomas})
        Me.lbIdiomas.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'fr_botones
        '
        Me.fr_botones.Controls.AddRange(New System.Windows.Forms.Control() {Me.fm_boton})
        Me.fm_boton.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'fm_boton
        '
        Me.fm_boton.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmd_Ayuda, Me.cmd_Salir, Me.cmdUltimo, Me.cmdSiguiente, Me.cmdAnterior, Me.cmdPrimero, Me.cmdRecuperar, Me.lblMensajeEliminar, Me.cmdEliminar, Me.cmdCancelar, Me.cmdAceptar, Me.cmdBuscar, Me.cmdNuevo})
        Me.cmd_Ayuda.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmd_Ayuda.Text = "Ayuda"
        Me.cmd_Salir.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmd_Salir.Text = "Salir"
        Me.cmdUltimo.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdUltimo.Text = "Último"
        Me.cmdSiguiente.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSiguiente.Text = "Siguiente"
        Me.cmdAnterior.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAnterior.Text = "Anterior"
        Me.cmdPrimero.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdPrimero.Text = "Primero"
        Me.cmdRecuperar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdRecuperar.Text = "Recuperar"
        Me.lblMensajeEliminar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdEliminar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdEliminar.Text = "Eliminar"
        Me.cmdCancelar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdCancelar.Text = "Cancelar"
        Me.cmdAceptar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAceptar.Text = "Aceptar"
        Me.cmdBuscar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdBuscar.Text = "Buscar"
        Me.cmdNuevo.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdNuevo.Text = "Nuevo"
        '
        'panelSeccionesMto
        '
        Me.panelSeccionesMto.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel2, Me.lblSeccionSeleccionada})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSeccionSeleccionada.Dock = System.Windows.Forms.DockStyle.Top
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10})
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        '
        'frModSesiones
        '
        Me.frModSesiones.Controls.AddRange(New System.Windows.Forms.Control() {Me.grid_DetallesMod, Me.cmdAceptarSesiones, Me.cmdCancelarSesiones, Me.Label17, Me.Label16, Me.Panel6, Me.Label14, Me.Label13, Me.txtSesiones, Me.Label9, Me.gridServicios, Me.lblNomPack})
        Me.grid_DetallesMod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAceptarSesiones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdAceptarSesiones.Text = "Aceptar"
        Me.cmdCancelarSesiones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdCancelarSesiones.Text = "Cancelar"
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Height = 25
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtSesiones.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Text = "Sesiones"
        Me.gridServicios.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNomPack.Dock = System.Windows.Forms.DockStyle.Top
        '
        'Panel6
        '
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDia, Me.Label5, Me.btDiaAntes, Me.btDiaDespues})
        Me.lblDia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.btDiaAntes.Dock = System.Windows.Forms.DockStyle.Left
        Me.btDiaAntes.Width = 90
        Me.btDiaAntes.Text = "Día antes"
        Me.btDiaDespues.Dock = System.Windows.Forms.DockStyle.Right
        Me.btDiaDespues.Width = 90
        Me.btDiaDespues.Text = "Día después"
        '
        'frHijo
        '
        Me.frHijo.Controls.AddRange(New System.Windows.Forms.Control() {Me.grid_DetallePack, Me.Panel4, Me.Panel5, Me.grid_PackSPA, Me.Panel1})
        Me.grid_DetallePack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Height = 25
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Height = 25
        Me.grid_PackSPA.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label24, Me.chMostrarEnCaja, Me.Panel3, Me.Label6, Me.Label4, Me.Label7, Me.txtSegundoImpuesto, Me.Label8, Me.txtImpuesto, Me.Label11, Me.txtPrecio, Me.Label12, Me.txtnombre, Me.Label2, Me.txtcodigo, Me.lblCodigo})
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.chMostrarEnCaja.Dock = System.Windows.Forms.DockStyle.Top
        Me.chMostrarEnCaja.Text = "Mostrar en caja"
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Height = 40
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtSegundoImpuesto.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Text = "Segundo impuesto"
        Me.txtImpuesto.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Text = "Impuesto"
        Me.txtPrecio.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Text = "Precio"
        Me.txtnombre.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Text = "Nombre"
        Me.txtcodigo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCodigo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCodigo.Text = "Código"
        '
        'Panel3
        '
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblEjemploColor, Me.picColor})
        Me.lblEjemploColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picColor.Dock = System.Windows.Forms.DockStyle.Left
        '
        'Panel4
        '
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPos, Me.Label18, Me.bt_botonAnt, Me.bt_botonSig})
        Me.lblPos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Left
        Me.bt_botonAnt.Dock = System.Windows.Forms.DockStyle.Left
        Me.bt_botonAnt.Text = "Anterior"
        Me.bt_botonSig.Dock = System.Windows.Forms.DockStyle.Right
        Me.bt_botonSig.Text = "Siguiente"
        '
        'Panel5
        '
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.cmdModSesiones})
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdModSesiones.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdModSesiones.Width = 120
        Me.cmdModSesiones.Text = "Modificar sesiones"
        Me.ResumeLayout(False)
    End Sub
End Class
