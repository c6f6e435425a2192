' Stand-in for DevComponents.Editors (not served by any registry): an up-down box for whole
' numbers, with no bounds unless set.
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors

    Public Class InputButtonSettings
        Public Property Shortcut As eShortcut
    End Class

    Public Class IntegerInput
        Inherits NumericUpDown

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property ShowUpDown As Boolean

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        ' A number typed into the box is taken before the value is read.
        Public Shadows Property Value As Integer
            Get
                ValidateEditText()
                Return CInt(MyBase.Value)
            End Get
            Set(value As Integer)
                MyBase.Value = value
            End Set
        End Property
    End Class

End Namespace
