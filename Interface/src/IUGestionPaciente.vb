' Declares part of a Windows Forms form class that works with patient data. It holds
' designer-managed controls, among them labels, group boxes, picture boxes, a two-page tab
' control, text boxes for parent and contact details, a context menu, a file dialog and a combo
' box. It also holds private fields for the domain objects currently selected on the form. Other
' parts of the partial class share these fields.
Imports Servicios
Imports Dominio
Imports System.ComponentModel
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IUGestionPaciente
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods elsewhere in the partial class attach to their
    ''' events through Handles clauses.
    ''' </summary>
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCantAsistio As System.Windows.Forms.Label
    Friend WithEvents lblCantFaltoSinAviso As System.Windows.Forms.Label
    Friend WithEvents lblCantFalto As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents PicFoto As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialogshow As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImagenMuestraPaciente As PictureBox
    Friend WithEvents ChkDestacado As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ResaltarFilaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TratamientoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtMadre As System.Windows.Forms.TextBox
    Friend WithEvents txtPadre As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TxtContactoMadre As System.Windows.Forms.TextBox
    Friend WithEvents TxtContactoPadre As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtInfoAdicional As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox and ComboBox are written without a namespace, so they depend on
    ''' System.Windows.Forms being imported at project level.
    ''' </summary>
    Friend WithEvents GrpOdontologos1 As GroupBox
    Friend WithEvents cboOdontologos1 As ComboBox

    ''' <summary>
    ''' These fields carry the selection state between event handlers and stay Nothing until
    ''' something assigns them, so code reading them must allow for Nothing.
    ''' </summary>
    Private PacienteSeleccionado As Paciente
    Private UnaCuenta As CuentaCorriente
    Private unMovimientoSeleccionado As Movimiento
    Private unaCitaSeleccionada As Cita
    Private unOdontologo As Odontologo
    Private unUsuario As Usuario
    ''' <summary>
    ''' These PictureBox references are not declared WithEvents, so no Handles clause can bind to
    ''' them.
    ''' </summary>
    Private PictureDiente As PictureBox
    Private PicturedienteAnterior As PictureBox
    ''' <summary>
    ''' The type is qualified with Dominio because a bare Control inside a Form subclass would
    ''' resolve to System.Windows.Forms.Control.
    ''' </summary>
    Private controlPaciente As Dominio.Control
    Private fotoSeleccionada As Foto


    Private CuotaSeleccionada As Cuota
End Class
