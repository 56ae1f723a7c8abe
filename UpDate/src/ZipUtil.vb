''' <summary>
''' Descomprime el .zip de una actualización de programa en su carpeta.
''' </summary>
Public Class ZipUtil

    ''' <summary>
    ''' Extrae cada entrada de archivoZip bajo carpetaDestino, con sus subcarpetas. Con sobrescribir
    ''' reemplaza los archivos que ya estén; con borrarZip elimina el .zip al terminar.
    ''' </summary>
    Public Function Descomprimir(ByVal carpetaDestino As String, ByVal archivoZip As String, ByVal sobrescribir As Boolean, ByVal borrarZip As Boolean) As Boolean
        Using zip As IO.Compression.ZipArchive = IO.Compression.ZipFile.OpenRead(archivoZip)
            For Each entrada As IO.Compression.ZipArchiveEntry In zip.Entries
                Dim destino As String = IO.Path.Combine(carpetaDestino, entrada.FullName)
                If entrada.Name = "" Then
                    IO.Directory.CreateDirectory(destino)
                Else
                    IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(destino))
                    IO.Compression.ZipFileExtensions.ExtractToFile(entrada, destino, sobrescribir)
                End If
            Next
        End Using
        If borrarZip Then
            IO.File.Delete(archivoZip)
        End If
        Return True
    End Function

End Class
