' Holds the designer-declared part of a configuration form, along with the state it keeps between
' events. Dispose releases the designer's component container, and then always lets the base Form
' finish its own cleanup. Friend WithEvents fields expose the text boxes, combo boxes, DevExpress
' buttons and grid columns used to edit agreements, specialties and laboratories. Untyped lists
' and "selected" fields keep the loaded entities and the current choice for each kind across event
' handlers.
Imports Servicios
Imports Dominio
Imports EntidadesDeNegocio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IUConfiguracion
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base disposal still runs if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not during
            ' finalization, and the null check covers a form for which no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses, and Friend
    ''' makes them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents txtConvenioNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' The specialty add, delete and modify actions each have their own DevExpress button.
    ''' </summary>
    Friend WithEvents btnEspecialidadModificar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEspecialidadEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEspecialidadAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboEspecialidades As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtEspecialidadNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnModoficarLaboratorio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarLaboratorio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregarLaboratorio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDireccionLaboratorio As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cboLaboratorios As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtTelefonoLaboratorio As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtContactoLaboratorio As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreLaboratorio As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtObservacionesLaboratorio As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtMailLaboratorio As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiaOculto As System.Windows.Forms.DataGridViewTextBoxColumn

    '::: Atributos :::'
    Private listaClinicas As ArrayList
    ''' <summary>
    ''' ArrayList is untyped, so items read from these lists must be cast back to their entity
    ''' types.
    ''' </summary>
    Private listaUsuarios As ArrayList
    Private listaOdontologos As ArrayList
    Private listaConvenios As ArrayList
    Private listaEspecialidades As ArrayList
    Private ListaLaboratorios As ArrayList

    Private UnUsuario As Usuario
    ''' <summary>
    ''' These hold the entity picked in each section, so a later modify or delete acts on that same
    ''' object.
    ''' </summary>
    Private OdontologoSeleccionado As Odontologo
    Private UsuarioSeleccionado As Usuario
    Private ConvenioSeleccionado As Convenio
    Private EspecialidadSeleccionado As Especialidad
    Private LaboratorioSeleccionado As Laboratorio
    Private bandera As Boolean
    ''' <summary>
    ''' An Integer field starts at 0 and a Boolean at False until some code assigns them.
    ''' </summary>
    Private rowIndexSeleccionado As Integer
    Private seleccionada As Boolean

End Class
