' Stand-in for the commercial DevComponents DotNetBar library: the forms, controls and components
' the Tastendruck designers create, built on the Windows Forms controls that do the same work.
Namespace DevComponents.DotNetBar.Metro
    Public Class MetroForm
        Inherits Form

        ' The caption in the title bar.
        Public Property TitleText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public Property CanvasColor As Color
        Public Property BaseColor As Color
    End Class
End Namespace

Namespace DevComponents.DotNetBar
    Public Class StyleManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    ' Shows its text with the markup taken out.
    Public Class LabelX
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment
        Public Property WordWrap As Boolean

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = Markup.Strip(value)
            End Set
        End Property
    End Class

    Public Class PanelEx
        Inherits LabelX
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle

        ' Makes the button pulse to draw the eye; the stand-in leaves the animation out.
        Public Sub Pulse()
        End Sub
    End Class

    ' A button that lets the user pick a colour and shows it.
    Public Class ColorPickerButton
        Inherits ButtonX
        Private _SelectedColor As Color
        Public Property SelectedColorImageRectangle As Rectangle

        Public Property SelectedColor As Color
            Get
                Return _SelectedColor
            End Get
            Set(value As Color)
                _SelectedColor = value
                BackColor = Color.FromArgb(255, value)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using Dialog As New ColorDialog With {.Color = SelectedColor}
                If Dialog.ShowDialog(FindForm()) = DialogResult.OK Then SelectedColor = Dialog.Color
            End Using
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class

    ' A strip with a button per tab; only the selected tab's attached control is shown.
    Public Class SuperTabControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly Strip As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 152, .FlowDirection = FlowDirection.TopDown}
        Private _SelectedTabIndex As Integer
        Public ReadOnly Property Tabs As New List(Of BaseItem)
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property FixedTabSize As Size
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabFont As Font
        Public Property TabLayoutType As eSuperTabLayoutType
        Public Property TabStyle As eSuperTabStyle

        Public Property SelectedTabIndex As Integer
            Get
                Return _SelectedTabIndex
            End Get
            Set(value As Integer)
                _SelectedTabIndex = value
                For i = 0 To Tabs.Count - 1
                    Dim Tab = DirectCast(Tabs(i), SuperTabItem)
                    Tab.AttachedControl.Visible = (i = value)
                    If Tab.View IsNot Nothing Then Tab.View.Font = If(i = value, SelectedTabFont, TabFont)
                Next
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For i = 0 To Tabs.Count - 1
                Dim Index = i
                Tabs(i).View = New Button With {.Text = Tabs(i).Text, .Size = New Size(145, 30)}
                AddHandler Tabs(i).View.Click, Sub() SelectedTabIndex = Index
                Strip.Controls.Add(Tabs(i).View)
            Next
            Controls.Add(Strip)
            ' Docked first, so the tab pages fill the rest.
            Strip.SendToBack()
            SelectedTabIndex = _SelectedTabIndex
        End Sub
    End Class

    Public NotInheritable Class MessageBoxEx
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            ' Mono leaves its message form owned by the active dialog and undisposed; its finalizer at exit
            ' lays out that dialog again after its fonts are gone and ends the process. So it goes here.
            Dim Owner = Form.ActiveForm
            Show = MessageBox.Show(text, caption, buttons, icon)
            If Owner Is Nothing Then Return Show
            For Each Message In Owner.OwnedForms.Where(Function(f) f.GetType.FullName = "System.Windows.Forms.MessageBox+MessageBoxForm")
                Message.Dispose()
            Next
        End Function
    End Class

    ' A message shown over the middle of its parent for the given time.
    Public Class ToastNotification
        Public Shared Property ToastBackColor As Color = Color.DimGray

        Public Shared Sub Show(parent As Control, message As String, image As Image, displayTime As Integer, glowColor As eToastGlowColor, position As eToastPosition)
            Dim Toast As New Label With {.Text = message, .Image = image, .ImageAlign = ContentAlignment.MiddleLeft, .AutoSize = True,
                .Padding = New Padding(20), .BackColor = ToastBackColor, .ForeColor = Color.White}
            parent.Controls.Add(Toast)
            Toast.Location = New Point((parent.ClientSize.Width - Toast.Width) \ 2, (parent.ClientSize.Height - Toast.Height) \ 2)
            Toast.BringToFront()
            Dim Timer As New Timer With {.Interval = displayTime}
            AddHandler Timer.Tick, Sub()
                                       Timer.Dispose()
                                       Toast.Dispose()
                                   End Sub
            Timer.Start()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class ReflectionLabel
        Inherits LabelX
    End Class

    ' A text box that shows its watermark in grey while it is empty and not focused; the watermark is
    ' only drawn over the box, never its Text.
    Public Class TextBoxX
        Inherits TextBox
        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            Const WM_PAINT = &HF
            If m.Msg = WM_PAINT AndAlso Text = "" AndAlso Not Focused AndAlso WatermarkText <> "" Then
                ' Beside a vertical scroll bar, not under it.
                Dim Area = ClientRectangle
                If ScrollBars = ScrollBars.Vertical OrElse ScrollBars = ScrollBars.Both Then Area.Width -= SystemInformation.VerticalScrollBarWidth
                Using Canvas = CreateGraphics()
                    TextRenderer.DrawText(Canvas, WatermarkText, Font, Area, Color.Gray, TextFormatFlags.WordBreak)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            Invalidate()
        End Sub
    End Class

    ' A check box; in radio style, checking it unchecks the other radio-style boxes beside it.
    Public Class CheckBoxX
        Inherits CheckBox
        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxPosition As eCheckBoxPosition
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnClick(e As EventArgs)
            If CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Checked Then Return
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each Other In Parent.Controls.OfType(Of CheckBoxX)()
                    If Other IsNot Me AndAlso Other.CheckBoxStyle = eCheckBoxStyle.RadioButton Then Other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ' Five stars; a click on one sets the rating.
    Public Class RatingStar
        Inherits Control
        Private _RatingValue As Integer
        Public Property BackgroundStyle As New ElementStyle
        Public Property TextColor As Color
        Public Event RatingChanged As EventHandler

        Public Property RatingValue As Integer
            Get
                Return _RatingValue
            End Get
            Set(value As Integer)
                If value = _RatingValue Then Return
                _RatingValue = value
                Invalidate()
                RaiseEvent RatingChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            RatingValue = Math.Min(5, e.X * 5 \ Width + 1)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i = 0 To 4
                e.Graphics.DrawString(If(i < RatingValue, "★", "☆"), Font, Brushes.DarkOrange, i * Width / 5.0F, 0)
            Next
        End Sub
    End Class

    Public Class SymbolBox
        Inherits Control
        Public Property BackgroundStyle As New ElementStyle
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    ' Marks the controls it is set on while they have the focus.
    Public Class Highlighter
        Inherits Component
        Public Property ContainerControl As Control
        Public Property LicenseKey As String

        Public Sub SetHighlightOnFocus(control As Control, value As Boolean)
            If Not value Then Return
            Dim Normal = control.BackColor
            AddHandler control.Enter, Sub() control.BackColor = Color.LightYellow
            AddHandler control.Leave, Sub() control.BackColor = Normal
        End Sub
    End Class
End Namespace

Namespace DevComponents.Editors
    Public Class InputButtonSettings
        Public Property Shortcut As DevComponents.DotNetBar.eShortcut
    End Class

    ' A spinner for whole numbers between MinValue and MaxValue.
    Public Class IntegerInput
        Inherits NumericUpDown
        Public Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public Property ButtonFreeText As New InputButtonSettings
        Public Property ShowUpDown As Boolean

        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(value As Integer)
                Minimum = value
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(value As Integer)
                Maximum = value
            End Set
        End Property
    End Class
End Namespace
