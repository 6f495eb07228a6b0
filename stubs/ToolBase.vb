' A stand-in for the Infragistics toolbars library: the tools, their shared properties and
' the collections that hold them. A popup menu opens as a Windows Forms context menu; tearing
' it off into a floating toolbar is not rebuilt.
Imports System.Collections.ObjectModel
Imports System.Windows.Forms

Namespace UltraWinToolbars

    Public Enum ToolDisplayStyle
        ImageAndText
    End Enum

    Public Class SharedProps
        Public Property Caption As String
        Public Property Visible As Boolean = True
        ''' <summary>
        ''' Kept but never read: CreateItem builds each item from the caption alone, whereas the
        ''' library draws the tool by this style, image included.
        ''' </summary>
        Public Property DisplayStyle As ToolDisplayStyle
    End Class

    Public MustInherit Class ToolBase
        Protected Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property SharedProps As New SharedProps
        Friend Property Manager As UltraToolbarsManager

        Public ReadOnly Property SharedPropsInternal As SharedProps
            Get
                Return SharedProps
            End Get
        End Property

        Friend MustOverride Function CreateItem() As ToolStripItem
    End Class

    Public Class ButtonTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        Friend Overrides Function CreateItem() As ToolStripItem
            Return New ToolStripMenuItem(SharedProps.Caption)
        End Function
    End Class

    Public Class TextBoxTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        Friend Overrides Function CreateItem() As ToolStripItem
            Dim row As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False}
            row.Controls.Add(New Label With {.Text = SharedProps.Caption, .AutoSize = True, .Anchor = AnchorStyles.Left})
            row.Controls.Add(New TextBox)
            Return New ToolStripControlHost(row)
        End Function
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
            Tools = New ToolsCollection(Nothing, Me)
        End Sub

        Public ReadOnly Property Tools As ToolsCollection
        Public Property AllowTearaway As Boolean

        ''' <summary>
        ''' Opens the menu's visible tools at the mouse.
        ''' </summary>
        Public Sub ShowPopup()
            Dim menu As New ContextMenuStrip
            AddItems(menu.Items)
            menu.Show(Control.MousePosition)
        End Sub

        Friend Overrides Function CreateItem() As ToolStripItem
            Dim item As New ToolStripMenuItem(SharedProps.Caption)
            AddItems(item.DropDownItems)
            Return item
        End Function

        Private Sub AddItems(ByVal items As ToolStripItemCollection)
            For Each tool As ToolBase In Tools
                If tool.SharedProps.Visible Then items.Add(tool.CreateItem())
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Tools in order, found by key. The manager's collection is the root; a popup menu's
    ''' collection takes tools from its manager's root.
    ''' </summary>
    Public Class ToolsCollection
        Inherits KeyedCollection(Of String, ToolBase)

        Private ReadOnly manager As UltraToolbarsManager
        Private ReadOnly menu As PopupMenuTool

        Friend Sub New(ByVal manager As UltraToolbarsManager, ByVal menu As PopupMenuTool)
            Me.manager = manager
            Me.menu = menu
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As ToolBase) As String
            Return item.Key
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ToolBase)
            MyBase.InsertItem(index, item)
            If manager IsNot Nothing Then item.Manager = manager
        End Sub

        Public Sub AddRange(ByVal tools As ToolBase())
            For Each tool As ToolBase In tools
                Add(tool)
            Next
        End Sub

        Public Sub AddToolRange(ByVal keys As String())
            For Each key As String In keys
                ' Adds the root tool object itself, so it sits in both collections, whereas the
                ' library adds a separate instance that shares the root tool's SharedProps.
                Add(menu.Manager.Tools(key))
            Next
        End Sub
    End Class

End Namespace
