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
    ''' This is a Long, while codClienteActual is a String. Only a numeric client code can be kept
    ''' here, and it must be converted before the two are compared.
    ''' </summary>
    Private cliente_Oldcod As Long 'Código del cliente, con el que se accedió en primer lugar, por si se modifica podamos cambiarlo en la base de datos.

    Private codCli As String 'Por si queremos mostrar el codigo del cliente en vez del nombre
    Private PrimerPack As Boolean 'utilizado en la sección consulta/modificación/borrado para determinar si estamos en el primer pack (cliente)
    Private UltimoPack As Boolean 'utilizado en la sección consulta/modificación/borrado para determinar si estamos en el último pack (cliente)
    ''' <summary>
    ''' Until a count is assigned this is 0, and PrimerPack and UltimoPack both start as False.
    ''' </summary>
    Private NumeroPacks As Long 'utilizado en la sección consulta/modificación/borrado para determinar cuantos packs tiene el cliente
    ''' <summary>
    ''' For the third of seven packs this reads "3/7".
    ''' </summary>
    Private posicionActual As String 'Para guardar la "posicion actual/total packs" del cliente y mostrarlo en el cuadro de secciones del pack
    Private nombre_cliente As String

    ''' <summary>
    ''' Dim at class level gives Private access, the same as the fields declared Private above.
    ''' </summary>
    Dim cfgbuttonNuevo_backColor As Color 'Para almacenar color de fondo del botón Nuevo y cambiar al original 

    ''' <summary>
    ''' With WithEvents, handlers declared with Handles follow the field. Assigning a new panel
    ''' detaches them from the old object and attaches them to the new one, and Nothing leaves none
    ''' attached.
    ''' </summary>
    Friend WithEvents objpanel_Secc_Mto As PanelTactil.ObjetoPanel

    ''' <summary>
    ''' This holds an OleDbConnection, which is IDisposable. Whoever opens it must also close or
    ''' dispose it, or the connection stays held.
    ''' </summary>
    Private m_cmdcliente As OleDb.OleDbConnection 'Almacenará la conexión con la bd Cliente_Pack
    Private m_cmdpack As OleDb.OleDbConnection
    Private redimensionar As Utilidades.Redimensionar
    Private colorear As Utilidades.Colorear
    Private Variables As Utilidades.VariablesIniciales

    Dim rutaBD As String        'Ruta donde se guarda la BD
    Dim servidorBD As String    'Servidor de la BD
    ''' <summary>
    ''' Both ports are Double, so any numeric text converts to them, including fractions. A TCP port
    ''' is a whole number from 0 to 65535.
    ''' </summary>
    Dim puertoBD As Double      'Puerto para conexión con base de datos
    Dim puertoCom As Double
    ''' <summary>
    ''' Visual Basic names ignore case and this field is named ConexionBD, so inside this class an
    ''' unqualified ConexionBD means this String. The connection type must therefore be written
    ''' Utilidades.ConexionBD, as on the conex declaration.
    ''' </summary>
    Dim ConexionBD As String    'Cadena de conexión
    Dim ConexionVirtual As String   'Conexión con el teclado virtual
    Dim SQLactiva As String          'Sentencia que se usara en la conexion

    Dim mIdioma As Utilidades.Idiomas       'Var. para gestionar Idiomas
    ''' <summary>
    ''' Shared means one field for the type, not one per form. Every frm_Principal instance reads
    ''' and overwrites the same reference.
    ''' </summary>
    Private Shared m_Principal As frm_Principal

    ''' <summary>
    ''' Disposing an IContainer disposes every component that was added to it.
    ''' </summary>
    Dim components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly but blocks the form while it runs.
    ''' </summary>
    Friend WithEvents tmrIdiomas As System.Windows.Forms.Timer

    Friend WithEvents LblInfo_Zoom3 As System.Windows.Forms.Label
    Friend WithEvents LblInfo_Zoom4 As System.Windows.Forms.Label
    Friend WithEvents LblInfo_Zoom1 As System.Windows.Forms.Label
    Friend WithEvents lblInfo_bandera As System.Windows.Forms.Label
    Friend WithEvents LblInfo_Zoom2 As System.Windows.Forms.Label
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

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
    Friend WithEvents fr_Zoom4 As System.Windows.Forms.Button
    Friend WithEvents fr_Zoom3 As System.Windows.Forms.Button
    Friend WithEvents fr_Zoom2 As System.Windows.Forms.Button
    Friend WithEvents fr_Zoom1 As System.Windows.Forms.Button
    Friend WithEvents fr_cabecera As System.Windows.Forms.Panel
    Friend WithEvents panelSeccionesMto As PanelTactil.PanelTactil
    Friend WithEvents lblSeccionSeleccionada As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdModSesiones As System.Windows.Forms.Button
    Friend WithEvents grid_DetallePack As System.Windows.Forms.DataGridView
    Friend WithEvents frModSesiones As System.Windows.Forms.Panel
    Friend WithEvents cmdCancelarSesiones As System.Windows.Forms.Button
    Friend WithEvents cmdAceptarSesiones As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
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
    Friend WithEvents lblDia As System.Windows.Forms.Label
    Friend WithEvents btDiaDespues As System.Windows.Forms.Button
    Friend WithEvents btDiaAntes As System.Windows.Forms.Button
    Friend WithEvents lblNomPack As System.Windows.Forms.Label
    Friend WithEvents grid_DetallesMod As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Names are matched without regard to case, so no other member of this class may reuse this
    ''' name with different capitals.
    ''' </summary>
    Friend WithEvents codcliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents servicioNom As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region
    ''' <summary>
    ''' A #Region only folds text in the editor. These fields compile exactly as the ones declared
    ''' inside it.
    ''' </summary>
    Friend WithEvents fr_SeparacionH2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDll As System.Windows.Forms.Label

End Class
