' Stand-in for DevComponents.AdvTree (not served by any registry): a tree list on a plain TreeView.
' LicenseKey is kept as a plain property; this stand-in does no licensing.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace DevComponents.AdvTree

    Public Enum eTreeAction
        Code
    End Enum

    Public Enum eExpandButtonType
        Triangle
    End Enum

    Public Enum eMultiSelectRule
        AnyNode
    End Enum

    Public Class Node
        Inherits TreeNode

        Public Sub New(text As String)
            MyBase.New(text)
        End Sub

        Public Property FullRowBackground As Boolean
    End Class

    Public Class NodeCollection
        Private ReadOnly items As TreeNodeCollection

        Friend Sub New(items As TreeNodeCollection)
            Me.items = items
        End Sub

        Public Sub Add(node As Node, action As eTreeAction)
            items.Add(node)
        End Sub
    End Class

    Public Class AdvTree
        Inherits TreeView
        Implements ISupportInitialize

        Public Sub New()
            Nodes = New NodeCollection(MyBase.Nodes)
            HideSelection = False
        End Sub

        Public Shadows ReadOnly Property Nodes As NodeCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property Styles As New List(Of ElementStyle)
        Public Property GroupNodeStyle As ElementStyle
        Public Property NodeStyle As ElementStyle
        Public Property ExpandButtonType As eExpandButtonType
        Public Property ExpandWidth As Integer
        ''' <summary>
        ''' MultiSelect and MultiSelectRule are only stored. The TreeView base keeps a single
        ''' selected node, whereas the library's AdvTree lets several nodes be selected when
        ''' MultiSelect is set.
        ''' </summary>
        Public Property MultiSelect As Boolean
        Public Property MultiSelectRule As eMultiSelectRule
        Public Property LicenseKey As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
