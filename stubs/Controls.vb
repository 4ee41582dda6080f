' Stand-in for the PureComponents EntrySet control library (commercial, not on NuGet): plain
' Windows Forms controls with the members that src/ uses.
Imports System.ComponentModel
Imports System.Drawing

Namespace PureComponents.EntrySet.Controls

    Public Class Button
        Inherits System.Windows.Forms.Button
        Implements ISupportInitialize

        Private _style As ButtonStyle
        Public Property Description As String

        Public Property Style As ButtonStyle
            Get
                Return _style
            End Get
            Set(value As ButtonStyle)
                _style = value
                Font = value.Font
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Label
        Inherits System.Windows.Forms.Label
        Implements ISupportInitialize

        Private _style As LabelStyle

        Public Property Style As LabelStyle
            Get
                Return _style
            End Get
            Set(value As LabelStyle)
                _style = value
                Font = value.Font
                ForeColor = value.ForeColor
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class EditBox
        Inherits System.Windows.Forms.TextBox
        Implements ISupportInitialize

        Private _style As EditBoxStyle
        Public Property Description As String
        Public Property HintText As String
        Public ReadOnly Property LeftMark As New EditBoxMark
        Public ReadOnly Property RightMark As New EditBoxMark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel

        Public Property Style As EditBoxStyle
            Get
                Return _style
            End Get
            Set(value As EditBoxStyle)
                _style = value
                Font = value.Font
            End Set
        End Property

        ''' <summary>Line breaks come out as CR LF, as the Windows edit control gives them.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class EditBoxMark
        Public Property Style As MarkStyle
    End Class

    Public Class RadioButton
        Inherits System.Windows.Forms.RadioButton
        Implements ISupportInitialize

        Public Property Description As String
        Public Property Style As CheckBoxStyle
        Public Property Value As Object
        Public Property ValueForCheck As Object
        Public Property ValueForUncheck As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupBox
        Inherits System.Windows.Forms.GroupBox

        Private _style As GroupBoxStyle

        Public Property Style As GroupBoxStyle
            Get
                Return _style
            End Get
            Set(value As GroupBoxStyle)
                _style = value
                Font = value.Font
            End Set
        End Property
    End Class

    Public Class ButtonStyle
        Public Property Font As Font
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BorderStyle As BorderStyle
    End Class

    Public Class EditBoxStyle
        Public Property Font As Font
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class ControlProgressStyle
        Public Property BackColor As Color
        Public Property FadeColor As Color
    End Class

    Public Class CheckBoxStyle
        Public Property CheckStyle As CheckSignStyle
        Public Property LabelStyle As CheckBoxLabelStyle
    End Class

    Public Class CheckSignStyle
    End Class

    Public Class CheckBoxLabelStyle
    End Class

    Public Class GroupBoxStyle
        Public Property Font As Font
        Public Property HeaderStyle As GroupBoxHeaderStyle
    End Class

    Public Class GroupBoxHeaderStyle
    End Class

    Public Class ScreenTip
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class

    Public Class StickyLabel
    End Class

End Namespace
