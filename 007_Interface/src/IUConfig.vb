Imports DevExpress.XtraScheduler.Reporting
Imports Servicios
Imports Dominio

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IUConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when the finalizer calls this, and managed objects must not be
            ' touched then; the Nothing check covers a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base form release its window handle and child controls
            ' even when disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnUsuarioEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUsuarioAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboUsuarioTipoUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboUsuarioClinicas As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboUsuarios As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtUsuarioPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUsuarioNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnModificarConvenio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnConvenioEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnConvenioAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboConvenios As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtConvenioContacto As System.Windows.Forms.TextBox
    Friend WithEvents txtConvenioNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btnEspecialidadModificar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEspecialidadEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEspecialidadAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboEspecialidades As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtEspecialidadNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GBOdontologos As System.Windows.Forms.GroupBox
    Friend WithEvents GBHorarios As System.Windows.Forms.GroupBox
    Friend WithEvents GBLaboratorios As System.Windows.Forms.GroupBox
    Friend WithEvents GBUsuarios As System.Windows.Forms.GroupBox
    Friend WithEvents GBComvenios As System.Windows.Forms.GroupBox
    Friend WithEvents GBEspecialidades As System.Windows.Forms.GroupBox
    Friend WithEvents GBMonedas As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents BtnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMoneda2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMoneda1 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblPeimerosPasos As System.Windows.Forms.Label
    Friend WithEvents GrpOdontologos1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' ArrayList holds items as Object, so every read needs a cast back to the Dominio type, and an
    ''' item of the wrong type only fails at that cast, not when it is added.
    ''' </summary>
    Private listaClinicas As ArrayList
    Private listaUsuarios As ArrayList
    Private listaOdontologos As ArrayList
    Private listaConvenios As ArrayList
    Private listaEspecialidades As ArrayList
    Private ListaLaboratorios As ArrayList
    Private ListaMonedas As ArrayList

    Private UnUsuario As Dominio.Usuario
    ''' <summary>
    ''' These references stay Nothing until assigned, so any code reading them has to handle the
    ''' case where nothing has been picked yet.
    ''' </summary>
    Private OdontologoSeleccionado As Dominio.Odontologo
    Private UsuarioSeleccionado As Dominio.Usuario
    Private ConvenioSeleccionado As Dominio.Convenio
    Private EspecialidadSeleccionado As Dominio.Especialidad
    Private LaboratorioSeleccionado As Dominio.Laboratorio
    ''' <summary>
    ''' Boolean fields start as False, so a flag reads False until some code explicitly sets it.
    ''' </summary>
    Private bandera As Boolean
    ''' <summary>
    ''' Starts at 0, which is also the index of the first grid row, so this value alone cannot tell
    ''' "no row chosen" apart from "first row chosen".
    ''' </summary>
    Private rowIndexSeleccionado As Integer
    Private seleccionada As Boolean
End Class
