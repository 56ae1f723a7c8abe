Imports [Interface]

''' <summary>
''' What the form tests do as a user does: log in behind the licence gate, open a form from the
''' main window's menu, answer the modal forms (message boxes, dialogs) an action opens.
''' </summary>
Public Module Pantallas

    ''' <summary>
    ''' Logs in through IULogin.login; the login form is never shown, so its start-up checks (the
    ''' licence gate) do not run. Returns the main window it opens (Nothing if none).
    ''' </summary>
    Public Function Entrar(ByVal usuario As String, ByVal clave As String) As MDIPrinicipal
        Ingresar(usuario, clave)
        Return Mias().OfType(Of MDIPrinicipal).LastOrDefault
    End Function

    ''' <summary>
    ''' The login form after IULogin.login with that user and password (its label tells of a refusal).
    ''' </summary>
    Public Function Ingresar(ByVal usuario As String, ByVal clave As String) As IULogin
        Dim login As New IULogin
        login.Controls.Find("txtUsuarioNombre", True)(0).Text = usuario
        login.Controls.Find("txtUsuarioPassword", True)(0).Text = clave
        login.login()
        Return login
    End Function

    ''' <summary>
    ''' The open forms made on this test's thread (the main window's background threads open forms
    ''' of their own). Such a thread may open a form while the list is read: then it is read again.
    ''' </summary>
    Public Function Mias() As List(Of Form)
        Do
            Try
                Return Application.OpenForms.Cast(Of Form).Where(Function(f) Not f.InvokeRequired).ToList
            Catch ex As InvalidOperationException
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Clicks the main window's menu item; returns the child form of type T it shows.
    ''' </summary>
    Public Function AbrirDesdeElMenu(Of T As Form)(ByVal m As MDIPrinicipal, ByVal item As String) As T
        Opcion(m, item).PerformClick()
        Return m.MdiChildren.OfType(Of T).Single(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' The main window's menu item of that name.
    ''' </summary>
    Public Function Opcion(ByVal m As MDIPrinicipal, ByVal nombre As String) As ToolStripItem
        Return Opcion(CType(m.Controls.Find("MenuStrip", True)(0), MenuStrip).Items, nombre)
    End Function

    ''' <summary>
    ''' The menu item of that name, in the menus and their submenus (under Mono, Items.Find does
    ''' not look into the submenus).
    ''' </summary>
    Private Function Opcion(ByVal items As ToolStripItemCollection, ByVal nombre As String) As ToolStripItem
        For Each item As ToolStripItem In items
            If item.Name = nombre Then Return item
            If TypeOf item Is ToolStripMenuItem Then
                Dim hallado As ToolStripItem = Opcion(CType(item, ToolStripMenuItem).DropDownItems, nombre)
                If hallado IsNot Nothing Then Return hallado
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs accion; each modal form it opens is handed to responder once (from a timer, as a user
    ''' would answer it). One still open three seconds after that is closed, so a failing test never
    ''' hangs. Returns the names of the modal forms seen, in order, those closed that way marked
    ''' " quedó abierto". The timer ends with accion, also when it fails, so it never answers
    ''' another test's forms.
    ''' </summary>
    Public Function ConModales(ByVal accion As Action, ByVal responder As Action(Of Form)) As List(Of String)
        Dim vistos As New List(Of Form)
        Dim esperas As New List(Of Integer)
        Dim abiertos As New List(Of Form)
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Mias()
                                       If Not f.Modal OrElse Not f.Visible Then Continue For
                                       Dim i As Integer = vistos.IndexOf(f)
                                       If i < 0 Then
                                           vistos.Add(f)
                                           esperas.Add(0)
                                           f.BeginInvoke(Sub() responder(f))
                                       Else
                                           esperas(i) += 1
                                           If esperas(i) = 15 Then
                                               abiertos.Add(f)
                                               f.Close()
                                           End If
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Dispose()
        End Try
        Return vistos.Select(Function(f) f.GetType.Name & If(abiertos.Contains(f), " quedó abierto", "")).ToList
    End Function

    ''' <summary>
    ''' Answers every message box of accion with the given button; returns how many there were.
    ''' </summary>
    Public Function Respondiendo(ByVal respuesta As DialogResult, ByVal accion As Action) As Integer
        Return ConModales(accion, Sub(f) f.DialogResult = respuesta).Count
    End Function

    ''' <summary>
    ''' The form's control of that name, in its containers too.
    ''' </summary>
    Public Function Ctl(Of T As System.Windows.Forms.Control)(ByVal f As Form, ByVal nombre As String) As T
        Return CType(f.Controls.Find(nombre, True)(0), T)
    End Function

    ''' <summary>
    ''' Raises a form's event handler (Private in the form) as the click or event would.
    ''' </summary>
    Public Sub Pulsar(ByVal f As Form, ByVal manejador As String)
        f.GetType.GetMethod(manejador, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Raises the control's Click event, so the handler its Handles clause joins runs.
    ''' </summary>
    Public Sub Clic(ByVal c As System.Windows.Forms.Control)
        GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks a grid's cell as the mouse does: the grid's own mouse-down and mouse-up at the cell's
    ''' middle (the first visible column when none is given), then the work the click posted runs.
    ''' </summary>
    Public Sub ClicEnFila(ByVal dgv As DataGridView, ByVal fila As Integer, Optional ByVal columna As Integer = -1)
        If columna < 0 Then columna = dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index
        If Not dgv.Rows(fila).Displayed Then dgv.FirstDisplayedScrollingRowIndex = fila
        Dim celda As Rectangle = dgv.GetCellDisplayRectangle(columna, fila, False)
        Dim raton As New MouseEventArgs(MouseButtons.Left, 1, celda.X + celda.Width \ 2, celda.Y + celda.Height \ 2, 0)
        For Each evento As String In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {raton})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The text of a message box (Mono's keeps it in a private field); Nothing for another form.
    ''' </summary>
    Public Function TextoDelMensaje(ByVal f As Form) As String
        Dim campo As Reflection.FieldInfo = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(campo Is Nothing, Nothing, CStr(campo.GetValue(f)))
    End Function

    ''' <summary>
    ''' The report an IUInformes shows (the Crystal stand-in's ReportDocument).
    ''' </summary>
    Public Function Reporte(ByVal informe As IUInformes) As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim visor As CrystalDecisions.Windows.Forms.CrystalReportViewer = CType(informe.Controls.Find("CrystalReportViewer", True)(0), CrystalDecisions.Windows.Forms.CrystalReportViewer)
        Return CType(visor.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
    End Function

    ''' <summary>
    ''' The data the report viewer of an IUInformes shows.
    ''' </summary>
    Public Function DatosDelInforme(ByVal informe As IUInformes) As DataSet
        Return Reporte(informe).DataSourceDataSet
    End Function

End Module
