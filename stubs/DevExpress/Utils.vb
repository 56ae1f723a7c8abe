' Stand-in for DevExpress.Utils (enums, AppearanceObject, TextOptions) of the DevExpress WinForms suite:
' no package registry serves DevExpress, so this holds only what Interface's designers set.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum HKeyPrefix
        [Default]
        None
        Show
        Hide
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum ToolTipIconType
        None
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
        WindLogo
        WindowsLogo
    End Enum

    ''' <summary>Opciones de texto de una apariencia (sólo se guardan).</summary>
    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
        Public Property VAlignment As VertAlignment = VertAlignment.Default
        Public Property HotkeyPrefix As HKeyPrefix = HKeyPrefix.Default
        Public Property Trimming As Trimming = Trimming.Default
        Public Property WordWrap As WordWrap = WordWrap.Default
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
    End Class

    ''' <summary>
    ''' Apariencia de un elemento. Si tiene un control dueño, la fuente y el color que se le asignan
    ''' pasan a ese control.
    ''' </summary>
    Public Class AppearanceObject
        Private ReadOnly dueño As Control
        Private laFuente As Font
        Private elColor As Color = Color.Empty

        Public Sub New()
        End Sub

        Public Sub New(ByVal dueño As Control)
            Me.dueño = dueño
        End Sub

        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Horizontal
        Public ReadOnly Property TextOptions As New TextOptions
        Public ReadOnly Property Options As New AppearanceOptions

        Public Property Font As Font
            Get
                Return laFuente
            End Get
            Set(ByVal value As Font)
                laFuente = value
                Options.UseFont = True
                If dueño IsNot Nothing AndAlso value IsNot Nothing Then dueño.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return elColor
            End Get
            Set(ByVal value As Color)
                elColor = value
                Options.UseForeColor = True
                If dueño IsNot Nothing Then dueño.ForeColor = value
            End Set
        End Property
    End Class

End Namespace
