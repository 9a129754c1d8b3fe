' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' An entry of an ExplorerBar: a group or one of a group's items. It is no control itself;
    ''' the bar shows it through View, made once by CreateView.
    ''' </summary>
    Public MustInherit Class BaseItem
        Inherits System.ComponentModel.Component

        Private strText As String = ""
        Private bVisible As Boolean = True
        Private ctlView As Control
        ''' <summary>The bar or the group that holds this item.</summary>
        Friend Owner As Object

        Public Property Name As String = ""
        Public ReadOnly SubItems As New SubItemsCollection(Me)

        Public Overridable Property Text As String
            Get
                Return strText
            End Get
            Set(ByVal value As String)
                strText = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return bVisible
            End Get
            Set(ByVal value As Boolean)
                bVisible = value
                Changed()
            End Set
        End Property

        Friend ReadOnly Property View As Control
            Get
                If ctlView Is Nothing Then ctlView = CreateView()
                Return ctlView
            End Get
        End Property

        Protected MustOverride Function CreateView() As Control

        ''' <summary>Lets the bar that shows this item lay it out again.</summary>
        Friend Sub Changed()
            If TypeOf Owner Is BaseItem Then
                CType(Owner, BaseItem).Changed()
            ElseIf TypeOf Owner Is ExplorerBar Then
                CType(Owner, ExplorerBar).Rebuild()
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The groups of a bar or the items of a group, in order.
    ''' </summary>
    Public Class SubItemsCollection
        Inherits CollectionBase

        Private ReadOnly objOwner As Object

        Friend Sub New(ByVal owner As Object)
            objOwner = owner
        End Sub

        Public Sub Add(ByVal item As BaseItem)
            List.Add(item)
        End Sub

        Public Sub AddRange(ByVal items() As BaseItem)
            For Each item As BaseItem In items
                List.Add(item)
            Next
        End Sub

        Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
            CType(value, BaseItem).Owner = objOwner
            CType(value, BaseItem).Changed()
        End Sub
    End Class

End Namespace
