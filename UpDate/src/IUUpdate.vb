''' <summary>
''' Shows a waiting window while an update runs, using images from a folder named after the program
''' (p.pNombre) under the startup path. Load shows 1.jpg, and each Timer1 tick rotates through 2.jpg
''' to 7.jpg, disposing the previous image. Once fin is set, it shows 8.jpg and stops. Timer2 adds
''' one to the progress bar per tick, and after 100 ticks resets it to 1. p must be assigned before
''' the form loads, because every path reads p.pNombre. Load errors, such as a missing image, are
''' swallowed.
''' </summary>
Public Class IUUpdate

    Public i As Integer = 2
    Public total As Integer = 0
    Public fin As Boolean = False
    Public p As Programa
    Dim contador As Integer = 0
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If fin Then
                PictureBox1.Image = Image.FromFile(Application.StartupPath + "\" + p.pNombre + "\8.jpg")
                Timer1.Enabled = False
                Exit Sub
            End If

            Dim archivo = i.ToString + ".jpg"

            Dim path As String = Application.StartupPath + "\" + p.pNombre + "\" + archivo
            Dim anterior As Image = PictureBox1.Image
            PictureBox1.Image = Image.FromFile(path)
            If anterior IsNot Nothing Then anterior.Dispose()
            If (i < 7) Then
                i = i + 1
            Else
                i = 2
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IUUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PictureBox1.Image = Image.FromFile(Application.StartupPath + "\" + p.pNombre + "\1.jpg")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            If contador < 100 Then
                Pbar.Value = Pbar.Value + 1
                contador = contador + 1
            ElseIf contador = 100 Then
                Pbar.Value = 0
                Pbar.Value = Pbar.Value + 1
                contador = 0
            End If
        Catch ex As Exception

        End Try
    End Sub


   
End Class
