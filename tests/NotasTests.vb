Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The notes of the main window (MDIPrinicipal "Notas" → IUNota), behind the licence gate:
''' a manager logs in and works a note as a user does, through the note's own buttons.
''' </summary>
Public Class NotasTests
    Implements IDisposable

    Private ReadOnly u As Usuario
    Private ReadOnly m As MDIPrinicipal

    Public Sub New()
        Entorno.Preparar()
        u = NuevoUsuario(TipoUsuario.GESTOR, "clave1")
        m = Entrar(u.PNombreUsuario, "clave1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m.Close()
        For Each n As Nota In Fachada.instancia.CargarNotaXIdUsuario(u.PIdUsuario)
            Fachada.instancia.EliminarNota(n)
        Next
        Fachada.instancia.EliminarUsuario(u)
    End Sub

    Private Sub AbrirNotas()
        Opcion(m, "NotasToolStripMenuItem").PerformClick()
    End Sub

    Private Function Notas() As List(Of IUNota)
        Return m.MdiChildren.OfType(Of IUNota).Where(Function(n) n.Visible).ToList
    End Function

    <Fact>
    Public Sub NotaSeEscribeMueveGuardaReabreYBorra()
        AbrirNotas()
        Dim nota As IUNota = Assert.Single(Notas())

        ' The label opens the editor; leaving it shows the new text on the label.
        Pulsar(nota, "lblNota_Click")
        nota.Controls("txtNota").Text = "Llamar al laboratorio"
        Pulsar(nota, "txtNota_LostFocus")
        Assert.Equal("Llamar al laboratorio", nota.Controls("lblNota").Text)
        nota.Location = New Point(120, 60)
        Pulsar(nota, "BtnGuardar_Click")

        Dim guardada As Nota = Assert.Single(Fachada.instancia.CargarNotaXIdUsuario(u.PIdUsuario).Cast(Of Nota))
        Assert.Equal("Llamar al laboratorio", guardada.PTexto)
        Assert.Equal(New Point(120, 60), New Point(guardada.PCoordenadaX, guardada.PCoordenadaY))

        ' Reopened from the menu where it was left; moved and changed again, the same note is saved.
        AbrirNotas()
        nota = Assert.Single(Notas())
        Assert.Equal(New Point(120, 60), nota.Location)
        Assert.Equal("Llamar al laboratorio", nota.Controls("lblNota").Text)
        Pulsar(nota, "lblNota_Click")
        nota.Controls("txtNota").Text = "Llamar al laboratorio el lunes"
        nota.Location = New Point(200, 90)
        Pulsar(nota, "BtnGuardar_Click")
        guardada = Assert.Single(Fachada.instancia.CargarNotaXIdUsuario(u.PIdUsuario).Cast(Of Nota))
        Assert.Equal("Llamar al laboratorio el lunes", guardada.PTexto)
        Assert.Equal(New Point(200, 90), New Point(guardada.PCoordenadaX, guardada.PCoordenadaY))

        ' A second note beside it, then the first one deleted.
        Pulsar(nota, "BtnNueva_Click")
        Assert.Equal(2, Notas().Count)
        Pulsar(nota, "BtnBorrar_Click")
        Assert.Empty(Fachada.instancia.CargarNotaXIdUsuario(u.PIdUsuario))
        Assert.DoesNotContain(nota, Notas())
    End Sub
End Class
