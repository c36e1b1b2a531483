' Stand-in for the commercial DevComponents DotNetBar library: the items that the tile panel and
' the status bar show (tiles, tile groups, status labels, tabs), built on Windows Forms controls.
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar
    Friend Module Markup
        ' DotNetBar texts may hold markup such as <br /> or <b>; it is shown as plain lines.
        Function Strip(text As String) As String
            Return Regex.Replace(Regex.Replace(If(text, ""), "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase), "<[^>]*>", "")
        End Function
    End Module

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property Alignment As StringAlignment
        Public Property BackColor1 As New ColorPart
        Public Property Border As eBorderType
        Public Property BorderColor As New ColorPart
        Public Property ForeColor As New ColorPart
        Public Property GradientAngle As Integer
        Public Property WordWrap As Boolean
    End Class

    Public Class ColorPart
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class BaseItem
        Private _Text As String = ""
        ' The control that shows the item, made by the panel that holds it.
        Friend View As Control
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public Property ItemAlignment As eItemAlignment
        Public ReadOnly Property SubItems As New List(Of BaseItem)
        Public Event Click As EventHandler

        Public Property Text As String
            Get
                Return _Text
            End Get
            Set(value As String)
                _Text = value
                Show()
            End Set
        End Property

        ' Puts the item's current values on its view.
        Friend Overridable Sub Show()
            If View IsNot Nothing Then View.Text = Markup.Strip(Text)
        End Sub

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    Public Class ItemContainer
        Inherits BaseItem
        Public Property BackgroundStyle As New ElementStyle
        Public Property TitleStyle As New ElementStyle
        Public Property ItemSpacing As Integer
        Public Property MultiLine As Boolean
        Public Property TitleText As String
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property GlobalItem As Boolean
        Public Property Symbol As String
        Public Property SymbolSet As eSymbolSet
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
    End Class

    ' A panel that shows the items added to it, once it is created.
    Public MustInherit Class ItemPanel
        Inherits FlowLayoutPanel
        Public ReadOnly Property Items As New List(Of BaseItem)
        Public Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String
        Public Property ShowShortcutKeysInToolTips As Boolean
        Public Event ItemClick As EventHandler

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each Item In Items
                ShowItem(Item)
            Next
        End Sub

        Protected MustOverride Sub ShowItem(item As BaseItem)

        Protected Sub AddView(item As BaseItem, view As Control)
            item.View = view
            Controls.Add(view)
            item.Show()
            AddHandler view.Click, Sub()
                                       item.RaiseClick()
                                       RaiseEvent ItemClick(item, EventArgs.Empty)
                                   End Sub
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroTileItem
        Inherits BaseItem
        Private _TitleText As String = ""
        Private _NotificationMarkText As String = ""
        Friend ReadOnly Mark As New Label With {.AutoSize = True, .BackColor = Color.Red, .ForeColor = Color.White, .Visible = False}
        Public ReadOnly Property Frames As New List(Of MetroTileFrame)
        Public ReadOnly Property Shortcuts As New List(Of eShortcut)
        Public Property AutoCollapseOnClick As Boolean = True
        Public Property AutoRotateFramesInterval As Integer
        Public Property Image As Image
        Public Property KeyTips As String
        Public Property NotificationMarkPosition As eNotificationMarkPosition
        Public Property NotificationMarkSize As Integer
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TileColor As eMetroTileColor
        Public Property TileStyle As New ElementStyle
        Public Property TitleTextColor As Color
        Public Property TitleTextFont As Font

        Public Property TitleText As String
            Get
                Return _TitleText
            End Get
            Set(value As String)
                _TitleText = value
                Show()
            End Set
        End Property

        ' A text here shows the notification mark on the tile.
        Public Property NotificationMarkText As String
            Get
                Return _NotificationMarkText
            End Get
            Set(value As String)
                _NotificationMarkText = value
                Show()
            End Set
        End Property

        Friend Overrides Sub Show()
            If View Is Nothing Then Return
            View.Text = TitleText & vbCrLf & vbCrLf & Markup.Strip(Text)
            Mark.Text = NotificationMarkText
            Mark.Visible = NotificationMarkText <> ""
        End Sub
    End Class

    Public Class MetroTileFrame
        Inherits MetroTileItem
        Public Property FrameDisplayDuration As Integer
    End Class

    ' Shows each tile group's title and its tiles as buttons; a tile's shortcuts click it while the form is active.
    Public Class MetroTilePanel
        Inherits ItemPanel

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim Form = FindForm()
            Form.KeyPreview = True
            AddHandler Form.KeyDown, Sub(sender, e)
                                         For Each Tile In Items.SelectMany(Function(c) c.SubItems).OfType(Of MetroTileItem)()
                                             If Tile.Shortcuts.Contains(CType(e.KeyData, eShortcut)) Then
                                                 e.Handled = True
                                                 Tile.RaiseClick()
                                             End If
                                         Next
                                     End Sub
        End Sub

        Protected Overrides Sub ShowItem(item As BaseItem)
            Dim Group = DirectCast(item, ItemContainer)
            Dim Title As New Label With {.Text = Group.TitleText, .AutoSize = True, .Font = New Font(Font.FontFamily, 14)}
            Controls.Add(Title)
            SetFlowBreak(Title, True)
            Dim Tile As Button = Nothing
            For Each TileItem In Group.SubItems.OfType(Of MetroTileItem)()
                Tile = New Button With {.Size = New Size(140, 90), .Margin = New Padding(Group.ItemSpacing \ 2)}
                Tile.Controls.Add(TileItem.Mark)
                TileItem.Mark.Location = New Point(65, 0)
                AddView(TileItem, Tile)
            Next
            If Tile IsNot Nothing Then SetFlowBreak(Tile, True)
        End Sub
    End Class

    Public Class MetroStatusBar
        Inherits ItemPanel

        Protected Overrides Sub ShowItem(item As BaseItem)
            AddView(item, New Label With {.AutoSize = True})
        End Sub
    End Class
End Namespace
