' Stand-in for the DevExpress namespace DevExpress.LookAndFeel: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.LookAndFeel

    ' Skin colours; the stand-in draws with the system colours.
    Public NotInheritable Class DXSkinColors
        Public Shared ReadOnly Property ForeColors As New SkinForeColors
    End Class

    Public Class SkinForeColors
        Public ReadOnly Property ControlText As Color
            Get
                Return SystemColors.ControlText
            End Get
        End Property

        Public ReadOnly Property Question As Color
            Get
                Return SystemColors.HotTrack
            End Get
        End Property
    End Class

    ' The skin settings of a control or form; Windows Forms draws the stand-in controls in its own style.
    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property Style As LookAndFeelStyle

        Public Sub SetStyle(style As LookAndFeelStyle, useWindowsXPTheme As Boolean, useDefaultLookAndFeel As Boolean, skinName As String)
            Me.Style = style
            Me.UseWindowsXPTheme = useWindowsXPTheme
            Me.UseDefaultLookAndFeel = useDefaultLookAndFeel
            Me.SkinName = skinName
        End Sub
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Enum LookAndFeelStyle
        [Skin]
        [Office2003]
        [Flat]
    End Enum

End Namespace
