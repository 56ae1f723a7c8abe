''' <summary>
''' A test helper: the setup program's screens worked as a user works them, in a process of their own
''' started from the program's folder, behind the setup program's internet check (which refuses here).
''' Arguments: the form (IURegistro or IUCliente), the control=value pairs typed into it, and last the
''' handler of the button pressed. At the end of its job the setup program ends this process itself.
''' </summary>
Module Arranque
    Sub Main(ByVal args() As String)
        Dim programa As Reflection.Assembly = Reflection.Assembly.LoadFrom(IO.Path.Combine(Application.StartupPath, "MyOdontoConfig.exe"))
        Dim f As Form = CType(Activator.CreateInstance(programa.GetType("WindowsApplication1." & args(0))), Form)
        f.MdiParent = CType(Activator.CreateInstance(programa.GetType("WindowsApplication1.MDI")), Form)
        For Each par As String In args.Skip(1).Take(args.Length - 2)
            Dim partes() As String = par.Split({"="c}, 2)
            f.Controls.Find(partes(0), True)(0).Text = partes(1)
        Next
        f.GetType.GetMethod(args.Last, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub
End Module
