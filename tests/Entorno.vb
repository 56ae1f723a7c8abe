' The forms under test share the open-forms list and the message boxes, and the setup program writes the
' Config.ini every test reads: the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The code reads Config.ini and ConfigGlob.ini from Application.StartupPath, which under
''' dotnet test is the test host's folder: each test class calls Preparar to put them there.
''' Mono's file dialogs open on the Desktop folder when the folder they last used is gone (the tests
''' delete theirs), and a fresh machine has no Desktop: Preparar makes it, as a user's machine has it.
''' </summary>
Public Module Entorno
    Private preparado As Boolean

    Public Sub Preparar()
        If preparado Then Return
        Dim origen As String = IO.Path.GetDirectoryName(New Uri(GetType(Entorno).Assembly.CodeBase).LocalPath)
        For Each nombre As String In {"Config.ini", "ConfigGlob.ini"}
            IO.File.Copy(IO.Path.Combine(origen, nombre), IO.Path.Combine(Application.StartupPath, nombre), True)
        Next
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        preparado = True
    End Sub
End Module
