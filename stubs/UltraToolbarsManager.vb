' A stand-in for the Infragistics toolbars library: the manager that holds the toolbars and
' the root tools, and the dock areas it lays along the sides of its form.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace UltraWinToolbars

    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            Tools = New ToolsCollection(Me, Nothing)
        End Sub

        Public Property DesignerFlags As Integer
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        Public ReadOnly Property Toolbars As New List(Of UltraToolbar)

        ''' <summary>
        ''' The root tools: a popup menu's tools are looked up here by key.
        ''' </summary>
        Public ReadOnly Property Tools As ToolsCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraToolbar
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public Property DockedColumn As Integer
        Public Property DockedRow As Integer
        Public Property Text As String
    End Class

    Public Enum DockedPosition
        Left = DockStyle.Left
        Right = DockStyle.Right
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
    End Enum

    Public Class UltraToolbarsDockArea
        Inherits Control

        Public Property ToolbarsManager As UltraToolbarsManager

        Public Property DockedPosition As DockedPosition
            Get
                Return CType(Dock, DockedPosition)
            End Get
            Set(ByVal value As DockedPosition)
                Dock = CType(value, DockStyle)
            End Set
        End Property
    End Class

End Namespace
