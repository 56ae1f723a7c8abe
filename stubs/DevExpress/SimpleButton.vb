' Stand-in for DevExpress.XtraEditors.SimpleButton of the DevExpress WinForms suite: no package registry
' serves DevExpress. It is a plain Windows Forms Button with the properties Interface's designers set.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleCenter
        MiddleLeft
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum

    Public Class SimpleButton
        Inherits System.Windows.Forms.Button

        Private ReadOnly laApariencia As AppearanceObject
        Private elToolTip As String = ""
        Private unToolTip As System.Windows.Forms.ToolTip

        Public Sub New()
            laApariencia = New AppearanceObject(Me)
            Me.TextImageRelation = TextImageRelation.ImageBeforeText
            Me.UseVisualStyleBackColor = True
            ' The skin draws the text in its own colour, not in the form's (IUInformes has white text).
            Me.ForeColor = SystemColors.ControlText
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return laApariencia
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property AllowHtmlTextInToolTip As DefaultBoolean = DefaultBoolean.Default
        Public Property ButtonStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles = Global.DevExpress.XtraEditors.Controls.BorderStyles.Default
        Public Property ImageLocation As ImageLocation = ImageLocation.Default
        Public Property ToolTipIconType As ToolTipIconType = ToolTipIconType.None

        ''' <summary>El texto de ayuda se muestra con un ToolTip común al pasar el ratón.</summary>
        Public Property ToolTip As String
            Get
                Return elToolTip
            End Get
            Set(ByVal value As String)
                elToolTip = value
                If unToolTip Is Nothing Then unToolTip = New System.Windows.Forms.ToolTip
                unToolTip.SetToolTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso unToolTip IsNot Nothing Then unToolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum WeekNumberRule
        [Default]
        FirstDay
        FirstFullWeek
        FirstFourDayWeek
    End Enum

End Namespace
