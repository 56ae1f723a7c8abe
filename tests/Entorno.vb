' The forms under test share the open-forms list and the message boxes, and the setup program writes the
' Config.ini every test reads: the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The code reads Config.ini and ConfigGlob.ini from Application.StartupPath, which under
''' dotnet test is the test host's folder: each test class calls Preparar to put them there.
''' </summary>
Public Module Entorno
    Private preparado As Boolean

    Public Sub Preparar()
        If preparado Then Return
        Dim origen As String = IO.Path.GetDirectoryName(New Uri(GetType(Entorno).Assembly.CodeBase).LocalPath)
        For Each nombre As String In {"Config.ini", "ConfigGlob.ini"}
            IO.File.Copy(IO.Path.Combine(origen, nombre), IO.Path.Combine(Application.StartupPath, nombre), True)
        Next
        preparado = True
    End Sub
End Module
