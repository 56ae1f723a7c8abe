' A Windows Forms dialog that creates or edits a Cita for one Odontologo, with the mode set by the
' operacion string given to a constructor. Each constructor only stores its arguments. On Load the
' color combo is filled and the controls are prefilled from those fields. On save the two time
' boxes are checked and normalized through Fachada. A new Cita is then built and passed to Fachada
' to be stored or modified, and the dialog closes. The color is kept as a combo index and painted
' by the owner-draw handler.
Imports EntidadesDeNegocio
Imports Dominio
Imports Servicios
Public Class IUABMEvento

    Dim unPaciente As Paciente
    Dim unOdontologo As Odontologo
    ''' <summary>
    ''' operacion is compared with these values. A string that matches neither leaves Load without
    ''' prefilling and makes Save do nothing after validation.
    ''' </summary>
    Public Shared ALTA As String = "Alta"
    Public Shared MODIFICACION As String = "Modificacion"

    Dim operacion As String
    Dim unaCita As Cita

    Dim horaDesde As String
    Dim horaHasta As String
    Dim fecha As Date

    ''' <summary>
    ''' Used for modification: the given Cita supplies the prefilled values and its PIdCita.
    ''' </summary>
    Public Sub New(ByVal operacion As String, ByVal unaCita As Cita, ByVal unOdontologo As Odontologo)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.operacion = operacion
        Me.unaCita = unaCita
        Me.unOdontologo = unOdontologo

    End Sub
    ''' <summary>
    ''' Used for creation from a chosen date and time range. Each hour is shown only if IsDate
    ''' accepts it.
    ''' </summary>
    Public Sub New(ByVal operacion As String, ByVal unOdontologo As Odontologo, ByVal fecha As Date, ByVal horaDesde As String, ByVal horaHasta As String)

        InitializeComponent()

        Me.unPaciente = unPaciente
        Me.operacion = operacion
        Me.unOdontologo = unOdontologo
        Me.horaDesde = horaDesde
        Me.horaHasta = horaHasta
        Me.fecha = fecha

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            ' A failed check is thrown so the shared Catch shows it, and the dialog stays open.
            If Not IsDate(txtHoraDesde.Text) Then
                Throw New Exception("Seleccione una hora de comienzo.")
            ElseIf Not IsDate(txtHoraHasta.Text) Then
                Throw New Exception("Seleccione una hora de fin.")
            Else
                ' The fields are overwritten, so the Cita receives the adjusted times rather than
                ' the raw text.
                Me.horaDesde = Fachada.instancia.AjustarYRedondiarHorarios(txtHoraDesde.Text)
                Me.horaHasta = Fachada.instancia.AjustarYRedondiarHorarios(txtHoraHasta.Text)

                If operacion = ALTA Then
                    ' Records today's date and the current time as "HH:mm", for example "14:05",
                    ' and stores the combo index as the color.
                    unaCita = New Cita(dtpFecha.Value, horaDesde, horaHasta, System.DateTime.Today, Now.ToString("HH:mm"), unOdontologo, txtObservaciones.Text, Cita.ASISTIO, cboColor.SelectedIndex)
                    Fachada.instancia.GuardarCita(unaCita)
                    ' Reached only if GuardarCita did not throw.
                    Me.Close()
                ElseIf operacion = MODIFICACION Then
                    Dim nuevoEvento As Cita = Nothing
                    nuevoEvento = New Cita(dtpFecha.Value, horaDesde, horaHasta, System.DateTime.Today, Now.ToString("HH:mm"), unOdontologo, txtObservaciones.Text, Cita.ASISTIO, cboColor.SelectedIndex)
                    ' A fresh Cita replaces the old one. The copied id links it to the existing
                    ' record passed to ModificarCita.
                    nuevoEvento.PIdCita = unaCita.PIdCita

                    Fachada.instancia.ModificarCita(nuevoEvento)
                    Me.Close()
                End If


            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub IUABMEvento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cargarIniciales()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub cargarIniciales()

        ' The items must exist before SelectedIndex is set below, or setting it fails.
        CargarComboColores()

        If operacion = ALTA Then

            dtpFecha.Value = fecha
            If IsDate(horaDesde) Then
                txtHoraDesde.Text = horaDesde
            End If
            If IsDate(horaHasta) Then
                txtHoraHasta.Text = horaHasta
            End If

            'color por defecto
            cboColor.SelectedIndex = 0

        ElseIf operacion = MODIFICACION Then

            If unaCita IsNot Nothing Then
                txtHoraDesde.Text = unaCita.PHoraDesde
                txtHoraHasta.Text = unaCita.PHoraHasta
                dtpFecha.Value = unaCita.PFecha
                txtObservaciones.Text = unaCita.PObservaciones
                ' PColor must be 0 to 5, matching the six items.
                cboColor.SelectedIndex = unaCita.PColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' The item order must match the Select Case in cboColor_DrawItem.
    ''' </summary>
    Private Sub CargarComboColores()
        cboColor.Items.Clear()
        cboColor.Items.Add("Celeste")
        cboColor.Items.Add("Verde Claro")
        cboColor.Items.Add("Salmon")
        cboColor.Items.Add("Naranja")
        cboColor.Items.Add("Amarillo")
        cboColor.Items.Add("orquidea")
    End Sub

    Private Sub cboColor_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cboColor.DrawItem
        ' Only a color block is painted, with no text. Index -1, meaning no item, paints nothing.
        Select Case e.Index
            Case 0
                e.Graphics.FillRectangle(Brushes.LightSteelBlue, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 1
                e.Graphics.FillRectangle(Brushes.PaleGreen, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 2
                e.Graphics.FillRectangle(Brushes.Salmon, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 3
                e.Graphics.FillRectangle(Brushes.Orange, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 4
                e.Graphics.FillRectangle(Brushes.Yellow, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            Case 5
                e.Graphics.FillRectangle(Brushes.Orchid, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
        End Select
    End Sub

End Class
