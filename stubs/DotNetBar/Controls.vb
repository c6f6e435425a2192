' Stand-in for DevComponents.DotNetBar.Controls (not served by any registry): each control is a
' plain Windows Forms control with the members that this program's forms use.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevComponents.DotNetBar

Namespace DevComponents.DotNetBar.Controls

    Public Class ProgressBarX
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ' A bordered container with its Text as a caption on top; its child controls are laid out in
    ' the body below the caption.
    Public Class GroupPanel
        Inherits Panel

        Private ReadOnly body As New Panel With {.Dock = DockStyle.Fill}
        Private ReadOnly caption As New Label With {.Dock = DockStyle.Top, .Height = 18, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            MyBase.Controls.Add(body)
            MyBase.Controls.Add(caption)
            AddHandler body.Click, Sub(sender, e) OnClick(e)
            AddHandler caption.Click, Sub(sender, e) OnClick(e)
        End Sub

        Public Shadows ReadOnly Property Controls As ControlCollection
            Get
                Return body.Controls
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return caption.Text
            End Get
            Set(value As String)
                caption.Text = value
            End Set
        End Property

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class

    ' Binds itself again each time its BindingSource swaps in a new list, so that the columns are
    ' matched to the new list's properties.
    Public Class DataGridViewX
        Inherits DataGridView

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            Dim source = TryCast(DataSource, BindingSource)
            If source IsNot Nothing Then
                RemoveHandler source.ListChanged, AddressOf SourceListChanged
                AddHandler source.ListChanged, AddressOf SourceListChanged
            End If
        End Sub

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                DataSource = Nothing
                DataSource = sender
            End If
        End Sub
    End Class

    ' Shows its markup text as plain text: tags left out, &nbsp; as a space.
    Public Class ReflectionLabel
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            UseMnemonic = False
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = Regex.Replace(value, "<[^>]*>", "").Replace("&nbsp;", " ")
            End Set
        End Property
    End Class

End Namespace
