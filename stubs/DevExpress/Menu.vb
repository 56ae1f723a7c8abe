' Stand-in for DevExpress.Utils.Menu (DXPopupMenu, DXMenuItem, DXSubMenuItem) of the DevExpress WinForms
' suite: no package registry serves DevExpress. The scheduler stand-in shows these menus as a ContextMenuStrip.
Namespace DevExpress.Utils.Menu

    Public Class DXMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DXMenuItem)
    End Class

    Public Class DXMenuItem
        Public Event Click As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal caption As String)
            Me.Caption = caption
        End Sub

        Public Sub New(ByVal caption As String, ByVal click As EventHandler)
            Me.New(caption)
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub

        Public Sub New(ByVal caption As String, ByVal click As EventHandler, ByVal image As Image)
            Me.New(caption, click)
            Me.Image = image
        End Sub

        Public Property Caption As String = ""
        Public Property Image As Image
        Public Property BeginGroup As Boolean
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        ''' <summary>Dispara Click como lo hace el menú al elegir el elemento.</summary>
        Public Sub GenerateClickEvent()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class DXSubMenuItem
        Inherits DXMenuItem

        Public Sub New()
        End Sub

        Public Sub New(ByVal caption As String)
            MyBase.New(caption)
        End Sub

        Public ReadOnly Property Items As New DXMenuItemCollection
    End Class

    Public Class DXPopupMenu
        Inherits DXSubMenuItem

        Public Sub New()
        End Sub

        ''' <summary>Arma un ContextMenuStrip con los elementos del menú (y sus submenús).</summary>
        Public Function CrearContextMenuStrip() As ContextMenuStrip
            ' The DevExpress menus have no such method: here each call builds a new Windows Forms
            ' strip from the visible items, carrying over caption, image, Enabled and BeginGroup
            ' (as a separator) but not Tag.
            Dim menu As New ContextMenuStrip
            AgregarElementos(menu.Items, Me.Items)
            Return menu
        End Function

        Private Shared Sub AgregarElementos(ByVal destino As ToolStripItemCollection, ByVal origen As DXMenuItemCollection)
            For Each item As DXMenuItem In origen
                If Not item.Visible Then Continue For
                If item.BeginGroup AndAlso destino.Count > 0 Then destino.Add(New ToolStripSeparator)
                Dim tsi As New ToolStripMenuItem(item.Caption, item.Image)
                tsi.Enabled = item.Enabled
                If TypeOf item Is DXSubMenuItem Then
                    AgregarElementos(tsi.DropDownItems, CType(item, DXSubMenuItem).Items)
                Else
                    Dim elegido As DXMenuItem = item
                    AddHandler tsi.Click, Sub(s As Object, e As EventArgs) elegido.GenerateClickEvent()
                End If
                destino.Add(tsi)
            Next
        End Sub
    End Class

End Namespace
