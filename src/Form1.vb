' Builds a nested popup menu in code when the form loads and opens it immediately. Each tool is
' first added to PopupToolBar.Tools and then placed in a menu by its key, so every add at the top
' level must come before the AddToolRange calls that name it.
Imports Infragistics.Win.UltraWinToolbars

Public Class Form1
    Private WithEvents btnChanges As New PopupMenuTool("PopChanges")
    Private WithEvents btnPop3 As New PopupMenuTool("Pop3")
    Private WithEvents TextSample As New TextBoxTool("TextSample")
    Private WithEvents btn1 As New Infragistics.Win.UltraWinToolbars.ButtonTool("Btn1")
    Private WithEvents btn2 As New Infragistics.Win.UltraWinToolbars.ButtonTool("Btn2")


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing both collections leaves only the tools that are added below.
        PopupToolBar.Tools.Clear()
        PopupToolBar.Toolbars.Clear()
        Dim popTool As New PopupMenuTool("PopTool")
        popTool.SharedProps.Caption = "Menu"
        popTool.AllowTearaway = True
        PopupToolBar.Tools.Add(popTool)

        btnChanges.SharedProps.Caption = "&Changes"
        PopupToolBar.Tools.Add(btnChanges)
        btnChanges.SharedPropsInternal.DisplayStyle = ToolDisplayStyle.ImageAndText
        PopupToolBar.Tools("PopChanges").SharedProps.Visible = True

        ' The menu entry is fetched by its key, "PopChanges", rather than through the btnChanges
        ' field.
        popTool.Tools.Add(PopupToolBar.Tools("PopChanges"))

        btnPop3.SharedProps.Caption = "&btnPop3"
        PopupToolBar.Tools.Add(btnPop3)
        btnPop3.SharedPropsInternal.DisplayStyle = ToolDisplayStyle.ImageAndText

        btn1.SharedProps.Caption = "&btn1"
        PopupToolBar.Tools.Add(btn1)
        btn1.SharedPropsInternal.DisplayStyle = ToolDisplayStyle.ImageAndText

        btn2.SharedProps.Caption = "&btn2"
        PopupToolBar.Tools.Add(btn2)
        btn2.SharedPropsInternal.DisplayStyle = ToolDisplayStyle.ImageAndText

        TextSample.SharedProps.Caption = "&Text Sample"
        PopupToolBar.Tools.Add(TextSample)
        TextSample.SharedPropsInternal.DisplayStyle = ToolDisplayStyle.ImageAndText

        ' The names here are the constructor keys, such as "Btn1", and not the captions, such as
        ' "&btn1".
        btnChanges.Tools.AddToolRange(New String() {"Btn1", "Btn2", "Pop3"})
        btnPop3.Tools.AddToolRange(New String() {"TextSample"})



        ' The root menu opens as soon as loading finishes.
        popTool.ShowPopup()

    End Sub

End Class
