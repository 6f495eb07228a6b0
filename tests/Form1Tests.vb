' Shows Form1, then walks its toolbars manager's root tools to check the nested popup tree its
' loading builds: keys, order, captions and one text box tool.
Imports Infragistics.Win.UltraWinToolbars
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub LoadBuildsTheMenuTreeInPlaceOfTheDesignersTools()
        Using form As New WindowsApplication4.Form1
            ' Show raises the form's Load event, so whatever that builds exists before the checks
            ' below.
            form.Show()
            Dim tools As ToolsCollection = form.PopupToolBar.Tools
            Assert.Empty(form.PopupToolBar.Toolbars)
            Assert.False(tools.Contains("btnChanges"))

            Dim menu As PopupMenuTool = CType(tools("PopTool"), PopupMenuTool)
            Assert.Equal({"PopChanges"}, menu.Tools.Select(Function(t) t.Key))
            Dim changes As PopupMenuTool = CType(menu.Tools("PopChanges"), PopupMenuTool)
            ' Assert.Equal compares the sequences item by item, so the order must match as well as
            ' the keys.
            Assert.Equal({"Btn1", "Btn2", "Pop3"}, changes.Tools.Select(Function(t) t.Key))
            Assert.Equal({"&btn1", "&btn2", "&btnPop3"}, changes.Tools.Select(Function(t) t.SharedProps.Caption))
            Dim pop3 As PopupMenuTool = CType(changes.Tools("Pop3"), PopupMenuTool)
            Assert.Equal({"&Text Sample"}, pop3.Tools.Select(Function(t) t.SharedProps.Caption))
            Assert.IsType(Of TextBoxTool)(pop3.Tools("TextSample"))
            form.Close()
        End Using
    End Sub

End Class
