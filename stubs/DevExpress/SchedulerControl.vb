' Stand-in for DevExpress.XtraScheduler.SchedulerControl of the DevExpress WinForms suite: no package
' registry serves DevExpress. A plain control that paints the appointments of its storage in the visible
' range (day and week views as a time grid, month view as a day grid), keeps SelectedAppointments and
' SelectedInterval, raises PreparePopupMenu on right click and shows the DXPopupMenu as a context menu,
' raises EditAppointmentFormShowing on double click, AppointmentDrop/AppointmentResized when an appointment
' is dragged or its lower edge pulled, and ShowPrintPreview shows the list of what it shows.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Globalization
Imports DevExpress.Utils.Menu

Namespace DevExpress.XtraScheduler

    Public Class SchedulerControl
        Inherits Control
        Implements ISupportInitialize

        Private Const AltoCabecera As Integer = 24
        Private Const AltoDias As Integer = 20
        Private Const AnchoRegla As Integer = 48
        Private Const AltoFila As Integer = 20
        Private Const AnchoFlecha As Integer = 24

        Private elAlmacen As SchedulerStorage
        Private laVista As SchedulerViewType = SchedulerViewType.Day
        Private elInicio As DateTime = DateTime.Today
        Private elIntervalo As TimeInterval
        Private ReadOnly barra As New VScrollBar
        Private ReadOnly dibujadas As New List(Of KeyValuePair(Of Rectangle, Appointment))
        Private menuActual As ContextMenuStrip

        ' Arrastre de una cita (mover o estirar su borde inferior) y selección de celdas con el ratón.
        Private arrastrada As Appointment
        Private estirando As Boolean
        Private puntoInicial As Point
        Private destino As TimeInterval
        Private seleccionando As Boolean
        Private anclaSeleccion As TimeInterval

        Public Event PreparePopupMenu As PreparePopupMenuEventHandler
        Public Event AppointmentDrop As AppointmentDragEventHandler
        Public Event AppointmentResized As AppointmentResizeEventHandler
        Public Event EditAppointmentFormShowing As AppointmentFormEventHandler
        Public Event VisibleIntervalChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                     ControlStyles.UserPaint Or ControlStyles.Selectable, True)
            BackColor = Color.White
            barra.Dock = DockStyle.Right
            AddHandler barra.ValueChanged, Sub(s As Object, e As EventArgs) Invalidate()
            Controls.Add(barra)
            elIntervalo = New TimeInterval(elInicio, elInicio.AddMinutes(30))
        End Sub

#Region "Propiedades"
        ''' <summary>
        ''' Of these settings only OptionsView.FirstDayOfWeek and the DayView and WorkWeekView
        ''' settings in Views (VisibleTime, TimeScale, ShowFullWeek) affect drawing. Appearance,
        ''' LookAndFeel, BorderStyle, DragDropMode, GroupType, ResourceNavigator, PrintStyles,
        ''' OptionsBehavior, OptionsCustomization and OptionsPrint are only stored, whereas
        ''' DevExpress applies them; for instance, DevExpress lays out columns per resource by
        ''' GroupType.
        ''' </summary>
        Public ReadOnly Property Appearance As New SchedulerAppearance
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles = XtraEditors.Controls.BorderStyles.Default
        Public Property DragDropMode As DragDropMode = DragDropMode.Standard
        Public Property GroupType As SchedulerGroupType = SchedulerGroupType.None
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property OptionsBehavior As New SchedulerOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization
        Public ReadOnly Property OptionsPrint As New SchedulerOptionsPrint
        Public ReadOnly Property OptionsView As New SchedulerOptionsView
        Public ReadOnly Property PrintStyles As New Printing.SchedulerPrintStyleCollection
        Public ReadOnly Property ResourceNavigator As New ResourceNavigator
        Public ReadOnly Property Views As New SchedulerViewRepository
        Public ReadOnly Property SelectedAppointments As New AppointmentBaseCollection

        Public ReadOnly Property SelectedInterval As TimeInterval
            Get
                Return elIntervalo
            End Get
        End Property

        Public Property ActiveViewType As SchedulerViewType
            Get
                Return laVista
            End Get
            Set(ByVal value As SchedulerViewType)
                laVista = value
                CambioDeRango()
            End Set
        End Property

        ''' <summary>Primer día que muestra el scheduler.</summary>
        Public Property Start As DateTime
            Get
                Return elInicio
            End Get
            Set(ByVal value As DateTime)
                elInicio = value.Date
                CambioDeRango()
            End Set
        End Property

        Public Property Storage As SchedulerStorage
            Get
                Return elAlmacen
            End Get
            Set(ByVal value As SchedulerStorage)
                If elAlmacen IsNot Nothing Then RemoveHandler elAlmacen.StorageChanged, AddressOf AlCambiarAlmacen
                elAlmacen = value
                If elAlmacen IsNot Nothing Then AddHandler elAlmacen.StorageChanged, AddressOf AlCambiarAlmacen
                Invalidate()
            End Set
        End Property
#End Region

#Region "Rango visible"
        Private Function PrimerDiaSemana() As DayOfWeek
            If OptionsView.FirstDayOfWeek = FirstDayOfWeek.SystemDefault Then Return CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
            Return CType(CInt(OptionsView.FirstDayOfWeek) - 1, DayOfWeek)
        End Function

        ''' <summary>La vista de horas en uso, o Nothing en la vista de mes.</summary>
        Private Function VistaDeHoras() As DayView
            Select Case laVista
                Case SchedulerViewType.Month
                    Return Nothing
                ' Week borrows WorkWeekView's settings and draws all seven days in the same hourly
                ' grid as WorkWeek, whereas DevExpress draws Week as day cells listing
                ' appointments, using its own WeekView settings.
                Case SchedulerViewType.WorkWeek, SchedulerViewType.Week
                    Return Views.WorkWeekView
                ' Every other type, Timeline included, falls back to DayView's one-day hourly grid
                ' instead of the horizontal timeline DevExpress draws.
                Case Else
                    Return Views.DayView
            End Select
        End Function

        ''' <summary>Los días que muestra la vista activa.</summary>
        Public Function DiasVisibles() As List(Of DateTime)
            Dim dias As New List(Of DateTime)
            Select Case laVista
                Case SchedulerViewType.WorkWeek, SchedulerViewType.Week
                    Dim lunes As DateTime = elInicio.AddDays(-((7 + elInicio.DayOfWeek - PrimerDiaSemana()) Mod 7))
                    For i As Integer = 0 To 6
                        Dim d As DateTime = lunes.AddDays(i)
                        If laVista = SchedulerViewType.Week OrElse Views.WorkWeekView.ShowFullWeek OrElse
                           (d.DayOfWeek <> DayOfWeek.Saturday AndAlso d.DayOfWeek <> DayOfWeek.Sunday) Then dias.Add(d)
                    Next
                Case SchedulerViewType.Month
                    Dim primero As New DateTime(elInicio.Year, elInicio.Month, 1)
                    primero = primero.AddDays(-((7 + primero.DayOfWeek - PrimerDiaSemana()) Mod 7))
                    For i As Integer = 0 To 41
                        dias.Add(primero.AddDays(i))
                    Next
                Case Else
                    dias.Add(elInicio)
            End Select
            Return dias
        End Function

        Private Function TextoRango() As String
            Dim dias As List(Of DateTime) = DiasVisibles()
            Select Case laVista
                Case SchedulerViewType.Month
                    Return elInicio.ToString("MMMM yyyy")
                Case SchedulerViewType.Day, SchedulerViewType.Timeline
                    Return elInicio.ToLongDateString
                Case Else
                    Return dias(0).ToShortDateString & " - " & dias(dias.Count - 1).ToShortDateString
            End Select
        End Function

        Private Sub Navegar(ByVal sentido As Integer)
            Select Case laVista
                Case SchedulerViewType.Month
                    Start = elInicio.AddMonths(sentido)
                Case SchedulerViewType.WorkWeek, SchedulerViewType.Week
                    Start = elInicio.AddDays(7 * sentido)
                Case Else
                    Start = elInicio.AddDays(sentido)
            End Select
        End Sub

        Private Sub CambioDeRango()
            Dim dias As List(Of DateTime) = DiasVisibles()
            Dim vista As DayView = VistaDeHoras()
            ' La selección vuelve a la primera franja visible cuando queda fuera del rango.
            If elIntervalo.Start < dias(0) OrElse elIntervalo.Start >= dias(dias.Count - 1).AddDays(1) Then
                If vista Is Nothing Then
                    elIntervalo = New TimeInterval(elInicio, elInicio.AddDays(1))
                Else
                    elIntervalo = New TimeInterval(elInicio + vista.VisibleTime.Start, elInicio + vista.VisibleTime.Start + Escala(vista))
                End If
                SelectedAppointments.Clear()
            End If
            barra.Value = 0
            Invalidate()
            RaiseEvent VisibleIntervalChanged(Me, EventArgs.Empty)
        End Sub

        Private Shared Function Escala(ByVal vista As DayView) As TimeSpan
            If vista.TimeScale <= TimeSpan.Zero Then Return TimeSpan.FromMinutes(30)
            Return vista.TimeScale
        End Function

        Private Function CitasDelDia(ByVal dia As DateTime) As List(Of Appointment)
            Dim lista As New List(Of Appointment)
            If elAlmacen Is Nothing Then Return lista
            Dim fin As DateTime = dia.AddDays(1)
            For Each a As Appointment In elAlmacen.Appointments
                If (a.Start < fin AndAlso a.End > dia) OrElse (a.Start >= dia AndAlso a.Start < fin) Then lista.Add(a)
            Next
            lista.Sort(Function(x, y) x.Start.CompareTo(y.Start))
            Return lista
        End Function

        Private Sub AlCambiarAlmacen(ByVal sender As Object, ByVal e As EventArgs)
            ' Las citas se arman de nuevo: la selección pasa a las citas de las mismas filas.
            Dim filas As New List(Of DataRow)
            For Each a As Appointment In SelectedAppointments
                If a.Fila IsNot Nothing Then filas.Add(a.Fila)
            Next
            SelectedAppointments.Clear()
            For Each a As Appointment In elAlmacen.Appointments
                If filas.Contains(a.Fila) Then SelectedAppointments.Add(a)
            Next
            Invalidate()
        End Sub
#End Region

#Region "Geometría"
        Private Function AreaGrilla() As Rectangle
            Dim ancho As Integer = ClientSize.Width - If(barra.Visible, barra.Width, 0)
            Return New Rectangle(0, AltoCabecera + AltoDias, Math.Max(ancho, 1), Math.Max(ClientSize.Height - AltoCabecera - AltoDias, 1))
        End Function

        Private Function CantidadFilas(ByVal vista As DayView) As Integer
            Dim minutos As Double = (vista.VisibleTime.End - vista.VisibleTime.Start).TotalMinutes
            If minutos <= 0 Then minutos = 24 * 60
            Return CInt(Math.Ceiling(minutos / Escala(vista).TotalMinutes))
        End Function

        Private Sub AjustarBarra()
            Dim vista As DayView = VistaDeHoras()
            Dim area As Rectangle = AreaGrilla()
            Dim alto As Integer = If(vista Is Nothing, 0, CantidadFilas(vista) * AltoFila)
            barra.Visible = alto > area.Height
            If barra.Visible Then
                barra.Minimum = 0
                barra.LargeChange = Math.Max(area.Height, 1)
                barra.SmallChange = AltoFila
                barra.Maximum = alto
                If barra.Value > alto - area.Height Then barra.Value = Math.Max(alto - area.Height, 0)
            Else
                barra.Value = 0
            End If
        End Sub

        Private Function AnchoColumna(ByVal dias As Integer) As Integer
            Return Math.Max((AreaGrilla().Width - AnchoRegla) \ Math.Max(dias, 1), 1)
        End Function

        Private Function YDeHora(ByVal vista As DayView, ByVal dia As DateTime, ByVal momento As DateTime) As Integer
            Dim minutos As Double = (momento - (dia + vista.VisibleTime.Start)).TotalMinutes
            Return AreaGrilla().Top + CInt(minutos / Escala(vista).TotalMinutes * AltoFila) - barra.Value
        End Function

        ''' <summary>La franja (o el día, en la vista de mes) bajo el punto, o Nothing.</summary>
        Private Function IntervaloEn(ByVal p As Point) As TimeInterval
            Dim area As Rectangle = AreaGrilla()
            If Not area.Contains(p) Then Return Nothing
            Dim dias As List(Of DateTime) = DiasVisibles()
            Dim vista As DayView = VistaDeHoras()
            If vista Is Nothing Then
                Dim col As Integer = Math.Min(p.X * 7 \ area.Width, 6)
                Dim fila As Integer = Math.Min((p.Y - area.Top) * 6 \ area.Height, 5)
                Dim d As DateTime = dias(fila * 7 + col)
                Return New TimeInterval(d, d.AddDays(1))
            End If
            If p.X < AnchoRegla Then Return Nothing
            Dim i As Integer = Math.Min((p.X - AnchoRegla) \ AnchoColumna(dias.Count), dias.Count - 1)
            Dim franja As Integer = (p.Y - area.Top + barra.Value) \ AltoFila
            If franja >= CantidadFilas(vista) Then Return Nothing
            Dim inicio As DateTime = dias(i) + vista.VisibleTime.Start + TimeSpan.FromTicks(Escala(vista).Ticks * franja)
            Return New TimeInterval(inicio, inicio + Escala(vista))
        End Function

        Private Function CitaEn(ByVal p As Point) As Appointment
            For i As Integer = dibujadas.Count - 1 To 0 Step -1
                If dibujadas(i).Key.Contains(p) Then Return dibujadas(i).Value
            Next
            Return Nothing
        End Function

        Private Function RectanguloDe(ByVal a As Appointment) As Rectangle
            For Each par As KeyValuePair(Of Rectangle, Appointment) In dibujadas
                If par.Value Is a Then Return par.Key
            Next
            Return Rectangle.Empty
        End Function
#End Region

#Region "Dibujo"
        Private Function ColorEtiqueta(ByVal a As Appointment) As Color
            Dim etiquetas As AppointmentLabelCollection = elAlmacen.Appointments.Labels
            If a.LabelId >= 0 AndAlso a.LabelId < etiquetas.Count Then Return etiquetas(a.LabelId).Color
            Return Color.White
        End Function

        Private Function ColorEstado(ByVal a As Appointment) As Color
            Dim estados As AppointmentStatusCollection = elAlmacen.Appointments.Statuses
            If a.StatusId >= 0 AndAlso a.StatusId < estados.Count Then Return estados(a.StatusId).Color
            Return Color.White
        End Function

        Private Function TextoCita(ByVal a As Appointment) As String
            Return a.Start.ToString("HH:mm") & "-" & a.End.ToString("HH:mm") & " " & a.Subject
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            AjustarBarra()
            dibujadas.Clear()
            Dim g As Graphics = e.Graphics
            Dim area As Rectangle = AreaGrilla()
            Dim dias As List(Of DateTime) = DiasVisibles()

            ' Cabecera: flechas para moverse y el rango visible.
            Dim cabecera As New Rectangle(0, 0, area.Width, AltoCabecera)
            g.FillRectangle(Brushes.LightSteelBlue, cabecera)
            Using f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                g.DrawString("<", Font, Brushes.Black, New Rectangle(0, 0, AnchoFlecha, AltoCabecera), f)
                g.DrawString(">", Font, Brushes.Black, New Rectangle(area.Width - AnchoFlecha, 0, AnchoFlecha, AltoCabecera), f)
                g.DrawString(TextoRango(), Font, Brushes.Black, cabecera, f)
            End Using

            If VistaDeHoras() Is Nothing Then
                DibujarMes(g, area, dias)
            Else
                DibujarHoras(g, area, dias, VistaDeHoras())
            End If
            g.ResetClip()
            g.DrawRectangle(Pens.Gray, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
        End Sub

        Private Sub DibujarHoras(ByVal g As Graphics, ByVal area As Rectangle, ByVal dias As List(Of DateTime), ByVal vista As DayView)
            Dim ancho As Integer = AnchoColumna(dias.Count)
            Dim filas As Integer = CantidadFilas(vista)
            Dim escalaVista As TimeSpan = Escala(vista)

            Using f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For i As Integer = 0 To dias.Count - 1
                    Dim r As New Rectangle(AnchoRegla + i * ancho, AltoCabecera, ancho, AltoDias)
                    g.FillRectangle(If(dias(i) = DateTime.Today, Brushes.LightGoldenrodYellow, Brushes.Gainsboro), r)
                    g.DrawRectangle(Pens.Gray, r)
                    g.DrawString(dias(i).ToString("ddd d/M"), Font, Brushes.Black, r, f)
                Next
            End Using

            g.SetClip(area)
            ' Franjas y regla de horas.
            For fila As Integer = 0 To filas - 1
                Dim y As Integer = area.Top + fila * AltoFila - barra.Value
                If y + AltoFila < area.Top OrElse y > area.Bottom Then Continue For
                Dim hora As TimeSpan = vista.VisibleTime.Start + TimeSpan.FromTicks(escalaVista.Ticks * fila)
                For i As Integer = 0 To dias.Count - 1
                    Dim celda As New Rectangle(AnchoRegla + i * ancho, y, ancho, AltoFila)
                    Dim momento As DateTime = dias(i) + hora
                    If SelectedAppointments.Count = 0 AndAlso momento >= elIntervalo.Start AndAlso momento < elIntervalo.End Then
                        g.FillRectangle(Brushes.LightBlue, celda)
                    End If
                    g.DrawRectangle(Pens.Gainsboro, celda)
                Next
                Dim textoHora As String = New DateTime(hora.Ticks).ToString("HH:mm")
                g.DrawString(textoHora, Font, If(hora.Minutes = 0, Brushes.Black, Brushes.Gray), 2, y + 2)
                g.DrawLine(Pens.Gray, 0, y, AnchoRegla, y)
            Next

            ' Citas, en carriles cuando se superponen.
            For i As Integer = 0 To dias.Count - 1
                Dim inicioVisible As DateTime = dias(i) + vista.VisibleTime.Start
                Dim finVisible As DateTime = dias(i) + vista.VisibleTime.Start + TimeSpan.FromTicks(escalaVista.Ticks * filas)
                Dim citas As New List(Of Appointment)
                For Each a As Appointment In CitasDelDia(dias(i))
                    If a.End > inicioVisible AndAlso a.Start < finVisible Then citas.Add(a)
                Next
                ' Las citas que se encadenan por superposición forman un grupo que reparte el ancho.
                Dim finCarril As New List(Of DateTime)
                Dim carril As New Dictionary(Of Appointment, Integer)
                Dim grupo As New Dictionary(Of Appointment, List(Of DateTime))
                Dim finGrupo As DateTime = DateTime.MinValue
                For Each a As Appointment In citas
                    If a.Start >= finGrupo Then finCarril = New List(Of DateTime)
                    Dim c As Integer = finCarril.FindIndex(Function(fin) fin <= a.Start)
                    If c < 0 Then
                        finCarril.Add(a.End)
                        c = finCarril.Count - 1
                    Else
                        finCarril(c) = a.End
                    End If
                    If a.End > finGrupo Then finGrupo = a.End
                    carril(a) = c
                    grupo(a) = finCarril
                Next
                For Each a As Appointment In citas
                    Dim anchoCarril As Integer = ancho \ Math.Max(grupo(a).Count, 1)
                    Dim y1 As Integer = YDeHora(vista, dias(i), If(a.Start > inicioVisible, a.Start, inicioVisible))
                    Dim y2 As Integer = YDeHora(vista, dias(i), If(a.End < finVisible, a.End, finVisible))
                    If y2 - y1 < 8 Then y2 = y1 + 8
                    Dim r As New Rectangle(AnchoRegla + i * ancho + carril(a) * anchoCarril + 1, y1, Math.Max(anchoCarril - 3, 4), y2 - y1)
                    DibujarCita(g, a, r)
                Next
            Next

            ' Destino de la cita que se arrastra.
            If destino IsNot Nothing Then
                For i As Integer = 0 To dias.Count - 1
                    If destino.Start.Date = dias(i) Then
                        Dim y1 As Integer = YDeHora(vista, dias(i), destino.Start)
                        Dim y2 As Integer = YDeHora(vista, dias(i), destino.End)
                        Using lapiz As New Pen(Color.Black) With {.DashStyle = Drawing2D.DashStyle.Dash}
                            g.DrawRectangle(lapiz, AnchoRegla + i * ancho + 2, y1, ancho - 5, Math.Max(y2 - y1, 8))
                        End Using
                    End If
                Next
            End If
        End Sub

        Private Sub DibujarMes(ByVal g As Graphics, ByVal area As Rectangle, ByVal dias As List(Of DateTime))
            Dim ancho As Integer = area.Width \ 7
            Dim alto As Integer = area.Height \ 6
            Using f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For c As Integer = 0 To 6
                    Dim r As New Rectangle(c * ancho, AltoCabecera, ancho, AltoDias)
                    g.FillRectangle(Brushes.Gainsboro, r)
                    g.DrawRectangle(Pens.Gray, r)
                    g.DrawString(dias(c).ToString("dddd"), Font, Brushes.Black, r, f)
                Next
            End Using
            g.SetClip(area)
            Dim altoLinea As Integer = Font.Height + 2
            For i As Integer = 0 To 41
                Dim celda As New Rectangle((i Mod 7) * ancho, area.Top + (i \ 7) * alto, ancho, alto)
                Dim d As DateTime = dias(i)
                If SelectedAppointments.Count = 0 AndAlso d >= elIntervalo.Start.Date AndAlso d < elIntervalo.End Then
                    g.FillRectangle(Brushes.LightBlue, celda)
                ElseIf d.Month <> elInicio.Month Then
                    g.FillRectangle(Brushes.WhiteSmoke, celda)
                End If
                g.DrawRectangle(Pens.Gainsboro, celda)
                Using fuente As New Font(Font, If(d = DateTime.Today, FontStyle.Bold, FontStyle.Regular))
                    g.DrawString(d.Day.ToString, fuente, Brushes.Black, celda.X + 2, celda.Y + 1)
                End Using
                Dim y As Integer = celda.Y + altoLinea
                ' An appointment covering several days is listed again in each day's cell, whereas
                ' the DevExpress Month view draws it as one bar across those days.
                Dim citas As List(Of Appointment) = CitasDelDia(d)
                For k As Integer = 0 To citas.Count - 1
                    If y + altoLinea > celda.Bottom Then
                        g.DrawString("...", Font, Brushes.Black, celda.Right - 16, celda.Bottom - altoLinea)
                        Exit For
                    End If
                    DibujarCita(g, citas(k), New Rectangle(celda.X + 2, y, ancho - 5, altoLinea - 1))
                    y += altoLinea
                Next
            Next
        End Sub

        Private Sub DibujarCita(ByVal g As Graphics, ByVal a As Appointment, ByVal r As Rectangle)
            Using fondo As New SolidBrush(ColorEtiqueta(a)), estado As New SolidBrush(ColorEstado(a))
                g.FillRectangle(fondo, r)
                g.FillRectangle(estado, r.X, r.Y, 5, r.Height)
            End Using
            Dim texto As New Rectangle(r.X + 7, r.Y + 1, Math.Max(r.Width - 8, 1), Math.Max(r.Height - 2, 1))
            Using f As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter}
                g.DrawString(TextoCita(a), Font, Brushes.Black, texto, f)
            End Using
            If SelectedAppointments.Contains(a) Then
                Using lapiz As New Pen(Color.Navy, 2)
                    g.DrawRectangle(lapiz, r)
                End Using
            Else
                g.DrawRectangle(Pens.DimGray, r)
            End If
            dibujadas.Add(New KeyValuePair(Of Rectangle, Appointment)(r, a))
        End Sub
#End Region

#Region "Ratón y menús"
        Private Sub Seleccionar(ByVal a As Appointment)
            SelectedAppointments.Clear()
            SelectedAppointments.Add(a)
            elIntervalo = New TimeInterval(a.Start, a.End)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            If e.Y < AltoCabecera Then
                If e.Button = MouseButtons.Left AndAlso e.X < AnchoFlecha Then Navegar(-1)
                If e.Button = MouseButtons.Left AndAlso e.X > AreaGrilla().Width - AnchoFlecha Then Navegar(1)
                Exit Sub
            End If
            Dim a As Appointment = CitaEn(e.Location)
            If a IsNot Nothing Then
                If e.Button = MouseButtons.Left OrElse Not SelectedAppointments.Contains(a) Then Seleccionar(a)
                ' Appointments are dragged only in the hourly views, and always, whatever
                ' OptionsCustomization holds; DevExpress also drags them between days of the Month
                ' view and lets OptionsCustomization forbid dragging and resizing.
                If e.Button = MouseButtons.Left AndAlso VistaDeHoras() IsNot Nothing Then
                    arrastrada = a
                    ' Only the bottom 4 pixels start a resize, so an appointment's start cannot be
                    ' pulled here; DevExpress resizes from either edge.
                    estirando = e.Y >= RectanguloDe(a).Bottom - 4
                    puntoInicial = e.Location
                End If
            Else
                Dim intervalo As TimeInterval = IntervaloEn(e.Location)
                If intervalo IsNot Nothing Then
                    ' Con el botón derecho dentro de la selección, la selección se conserva.
                    If e.Button = MouseButtons.Left OrElse SelectedAppointments.Count > 0 OrElse
                       intervalo.Start < elIntervalo.Start OrElse intervalo.Start >= elIntervalo.End Then
                        elIntervalo = intervalo
                    End If
                    SelectedAppointments.Clear()
                    If e.Button = MouseButtons.Left Then
                        seleccionando = True
                        anclaSeleccion = intervalo
                    End If
                End If
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button <> MouseButtons.Left Then
                Dim a As Appointment = CitaEn(e.Location)
                Cursor = If(a IsNot Nothing AndAlso VistaDeHoras() IsNot Nothing AndAlso e.Y >= RectanguloDe(a).Bottom - 4, Cursors.SizeNS, Cursors.Default)
                Exit Sub
            End If
            If seleccionando Then
                Dim intervalo As TimeInterval = IntervaloEn(e.Location)
                If intervalo IsNot Nothing AndAlso (VistaDeHoras() Is Nothing OrElse intervalo.Start.Date = anclaSeleccion.Start.Date) Then
                    elIntervalo = New TimeInterval(If(intervalo.Start < anclaSeleccion.Start, intervalo.Start, anclaSeleccion.Start),
                                                   If(intervalo.End > anclaSeleccion.End, intervalo.End, anclaSeleccion.End))
                    Invalidate()
                End If
            ElseIf arrastrada IsNot Nothing AndAlso (Math.Abs(e.Y - puntoInicial.Y) > 4 OrElse Math.Abs(e.X - puntoInicial.X) > 4) Then
                Dim ahora As TimeInterval = IntervaloEn(e.Location)
                Dim antes As TimeInterval = IntervaloEn(puntoInicial)
                If ahora Is Nothing OrElse antes Is Nothing Then Exit Sub
                If estirando Then
                    Dim fin As DateTime = If(ahora.End > arrastrada.Start, ahora.End, arrastrada.Start + (ahora.End - ahora.Start))
                    destino = New TimeInterval(arrastrada.Start, fin)
                Else
                    Dim corrimiento As TimeSpan = ahora.Start - antes.Start
                    destino = New TimeInterval(arrastrada.Start + corrimiento, arrastrada.End + corrimiento)
                End If
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim a As Appointment = arrastrada
            Dim nuevo As TimeInterval = destino
            Dim fueEstirada As Boolean = estirando
            arrastrada = Nothing
            destino = Nothing
            seleccionando = False
            If a IsNot Nothing AndAlso nuevo IsNot Nothing AndAlso (nuevo.Start <> a.Start OrElse nuevo.End <> a.End) Then
                Dim editada As Appointment = a.Copiar()
                editada.Start = nuevo.Start
                editada.End = nuevo.End
                Dim permitir As Boolean
                If fueEstirada Then
                    Dim args As New AppointmentResizeEventArgs(editada, a)
                    RaiseEvent AppointmentResized(Me, args)
                    permitir = args.Allow
                Else
                    Dim args As New AppointmentDragEventArgs(editada, a)
                    RaiseEvent AppointmentDrop(Me, args)
                    permitir = args.Allow
                End If
                ' Lo que quedó en la cita editada pasa a la cita guardada (y a su fila).
                If permitir Then
                    a.Start = editada.Start
                    a.End = editada.End
                    a.ResourceId = editada.ResourceId
                    If SelectedAppointments.Contains(a) Then elIntervalo = New TimeInterval(a.Start, a.End)
                End If
            End If
            If e.Button = MouseButtons.Right Then MostrarMenu(e.Location)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            arrastrada = Nothing
            destino = Nothing
            seleccionando = False
            If e.Button <> MouseButtons.Left OrElse e.Y < AltoCabecera Then Exit Sub
            Dim a As Appointment = CitaEn(e.Location)
            If a IsNot Nothing Then Seleccionar(a)
            MostrarFormularioCita(a)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Not barra.Visible Then Exit Sub
            Dim valor As Integer = barra.Value - Math.Sign(e.Delta) * AltoFila * 3
            barra.Value = Math.Max(0, Math.Min(valor, barra.Maximum - barra.LargeChange + 1))
        End Sub

        ''' <summary>Avisa con EditAppointmentFormShowing; esta versión no tiene formulario propio.</summary>
        Private Sub MostrarFormularioCita(ByVal a As Appointment)
            ' The appointment made for an empty slot takes the selected interval and an empty
            ' subject and is never added to Storage here, whereas the DevExpress edit form adds it
            ' to the storage when saved.
            If a Is Nothing Then a = New Appointment(elIntervalo.Start, elIntervalo.End, "")
            RaiseEvent EditAppointmentFormShowing(Me, New AppointmentFormEventArgs(a))
            Invalidate()
        End Sub

        Private Function Elemento(ByVal texto As String, ByVal accion As Action) As DXMenuItem
            Return New DXMenuItem(texto, Sub(s As Object, e As EventArgs) accion())
        End Function

        ''' <summary>Menú propio de una celda vacía (5 elementos).</summary>
        Private Function MenuCelda() As DXPopupMenu
            Dim menu As New DXPopupMenu
            ' These are plain captioned items with none of the item ids that DevExpress gives its
            ' default scheduler menu items, so a PreparePopupMenu handler can tell them apart only
            ' by position or Caption.
            menu.Items.Add(Elemento("Nueva cita", Sub() MostrarFormularioCita(Nothing)))
            menu.Items.Add(Elemento("Ir a hoy", Sub() Start = DateTime.Today))
            menu.Items.Add(Elemento("Vista día", Sub() ActiveViewType = SchedulerViewType.Day))
            menu.Items.Add(Elemento("Vista semana", Sub() ActiveViewType = SchedulerViewType.WorkWeek))
            menu.Items.Add(Elemento("Vista mes", Sub() ActiveViewType = SchedulerViewType.Month))
            Return menu
        End Function

        ''' <summary>Menú propio de una cita (7 elementos; el último la abre).</summary>
        Private Function MenuCita(ByVal a As Appointment) As DXPopupMenu
            Dim menu As New DXPopupMenu
            menu.Items.Add(Elemento("Nueva cita", Sub() MostrarFormularioCita(Nothing)))
            menu.Items.Add(Elemento("Ir a hoy", Sub() Start = DateTime.Today))
            menu.Items.Add(Elemento("Vista día", Sub() ActiveViewType = SchedulerViewType.Day))
            menu.Items.Add(Elemento("Vista semana", Sub() ActiveViewType = SchedulerViewType.WorkWeek))
            menu.Items.Add(Elemento("Vista mes", Sub() ActiveViewType = SchedulerViewType.Month))
            menu.Items.Add(Elemento("Imprimir", Sub() ShowPrintPreview()))
            menu.Items.Add(Elemento("Abrir", Sub() MostrarFormularioCita(a)))
            Return menu
        End Function

        Private Sub MostrarMenu(ByVal p As Point)
            If p.Y < AltoCabecera Then Exit Sub
            Dim a As Appointment = CitaEn(p)
            Dim args As New PreparePopupMenuEventArgs(If(a Is Nothing, MenuCelda(), MenuCita(a)))
            RaiseEvent PreparePopupMenu(Me, args)
            If args.Menu Is Nothing OrElse args.Menu.Items.Count = 0 Then Exit Sub
            If menuActual IsNot Nothing Then menuActual.Dispose()
            menuActual = args.Menu.CrearContextMenuStrip()
            menuActual.Show(Me, p)
        End Sub
#End Region

#Region "Vista previa"
        ''' <summary>Las líneas de la vista previa: los días visibles con sus citas.</summary>
        Private Function LineasImpresion() As List(Of String)
            Dim lineas As New List(Of String)
            lineas.Add(TextoRango())
            lineas.Add("")
            For Each d As DateTime In DiasVisibles()
                Dim citas As List(Of Appointment) = CitasDelDia(d)
                If citas.Count = 0 Then Continue For
                lineas.Add(d.ToLongDateString)
                For Each a As Appointment In citas
                    Dim estado As String = ""
                    Dim estados As AppointmentStatusCollection = elAlmacen.Appointments.Statuses
                    If a.StatusId >= 0 AndAlso a.StatusId < estados.Count Then estado = "  (" & estados(a.StatusId).MenuCaption & ")"
                    lineas.Add("    " & a.Start.ToString("HH:mm") & " - " & a.End.ToString("HH:mm") & "   " & a.Subject & estado)
                Next
                lineas.Add("")
            Next
            Return lineas
        End Function

        ''' <summary>
        ''' Vista previa de impresión con la lista de citas del rango visible. Sin impresoras instaladas la
        ''' vista previa de Windows Forms no abre: la lista se muestra en una ventana de texto.
        ''' </summary>
        Public Sub ShowPrintPreview()
            Dim lineas As List(Of String) = LineasImpresion()
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                Using ventana As New Form, texto As New TextBox
                    ventana.Text = "Vista previa - " & TextoRango()
                    ventana.Size = New Size(640, 480)
                    ventana.StartPosition = FormStartPosition.CenterParent
                    texto.Multiline = True
                    texto.ReadOnly = True
                    texto.ScrollBars = ScrollBars.Both
                    texto.Dock = DockStyle.Fill
                    texto.BackColor = Color.White
                    texto.Font = New Font(FontFamily.GenericMonospace, 10)
                    texto.Lines = lineas.ToArray
                    ventana.Controls.Add(texto)
                    AddHandler ventana.Shown, Sub(s As Object, e As EventArgs) texto.Select(0, 0)
                    ventana.ShowDialog(FindForm())
                End Using
                Exit Sub
            End If
            Dim siguiente As Integer = 0
            Using documento As New PrintDocument, vista As New PrintPreviewDialog, fuente As New Font("Arial", 10)
                documento.DocumentName = TextoRango()
                AddHandler documento.BeginPrint, Sub(s As Object, e As PrintEventArgs) siguiente = 0
                AddHandler documento.PrintPage,
                    Sub(s As Object, e As PrintPageEventArgs)
                        Dim y As Single = e.MarginBounds.Top
                        Dim alto As Single = fuente.GetHeight(e.Graphics)
                        While siguiente < lineas.Count AndAlso y + alto <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(lineas(siguiente), fuente, Brushes.Black, e.MarginBounds.Left, y)
                            y += alto
                            siguiente += 1
                        End While
                        e.HasMorePages = siguiente < lineas.Count
                    End Sub
                vista.Document = documento
                vista.ShowDialog(FindForm())
            End Using
        End Sub
#End Region

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso menuActual IsNot Nothing Then menuActual.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
