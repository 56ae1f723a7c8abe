' Stand-in for the event arguments and handlers of DevExpress.XtraScheduler.SchedulerControl (DevExpress
' WinForms suite): no package registry serves DevExpress. Only the members Interface's handlers read.
Imports DevExpress.Utils.Menu

Namespace DevExpress.XtraScheduler

    Public Class PreparePopupMenuEventArgs
        Inherits EventArgs

        Public Sub New(ByVal menu As DXPopupMenu)
            Me.Menu = menu
        End Sub

        Public Property Menu As DXPopupMenu
    End Class

    Public Delegate Sub PreparePopupMenuEventHandler(ByVal sender As Object, ByVal e As PreparePopupMenuEventArgs)

    ''' <summary>EditedAppointment lleva los datos nuevos; SourceAppointment es la cita guardada.</summary>
    Public Class AppointmentDragEventArgs
        Inherits EventArgs

        Public Sub New(ByVal editedAppointment As Appointment, ByVal sourceAppointment As Appointment)
            Me.EditedAppointment = editedAppointment
            Me.SourceAppointment = sourceAppointment
        End Sub

        Public ReadOnly Property EditedAppointment As Appointment
        Public ReadOnly Property SourceAppointment As Appointment
        Public Property Allow As Boolean = True
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub AppointmentDragEventHandler(ByVal sender As Object, ByVal e As AppointmentDragEventArgs)

    Public Class AppointmentResizeEventArgs
        Inherits EventArgs

        Public Sub New(ByVal editedAppointment As Appointment, ByVal sourceAppointment As Appointment)
            Me.EditedAppointment = editedAppointment
            Me.SourceAppointment = sourceAppointment
        End Sub

        Public ReadOnly Property EditedAppointment As Appointment
        Public ReadOnly Property SourceAppointment As Appointment
        Public Property Allow As Boolean = True
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub AppointmentResizeEventHandler(ByVal sender As Object, ByVal e As AppointmentResizeEventArgs)

    Public Class AppointmentFormEventArgs
        Inherits EventArgs

        Public Sub New(ByVal appointment As Appointment)
            Me.Appointment = appointment
        End Sub

        Public ReadOnly Property Appointment As Appointment
        Public Property Handled As Boolean
        Public Property DialogResult As DialogResult = DialogResult.None
    End Class

    Public Delegate Sub AppointmentFormEventHandler(ByVal sender As Object, ByVal e As AppointmentFormEventArgs)

    Public Class AppointmentBaseCollection
        Inherits System.Collections.ObjectModel.Collection(Of Appointment)
    End Class

End Namespace
