' Stand-in for DevComponents DotNetBar, the window's control library, which no registry serves.
' It holds only the types and members that the program calls, built on the plain Windows Forms
' controls; the style objects only keep the values that the designer sets.
Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        OfficeXP
        Office2007
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        BarBackground
        BarBackground2
        BarDockedBorder
        ItemText
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleTextAlignment
        Near
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eBorderType
        SingleLine
        RaisedInner
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
    End Class

    Public Class ColorEx
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property SubItems As New List(Of BaseItem)
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property GlobalItem As Boolean
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class

    ' A tab strip along the top; a click on a tab shows the panel attached to it.
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private Const 标签高度 As Integer = 28
        Private 选中 As Integer
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property Tabs As New List(Of BaseItem)
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return 选中
            End Get
            Set(value As Integer)
                选中 = value
                For i = 0 To Tabs.Count - 1
                    CType(Tabs(i), SuperTabItem).AttachedControl.Visible = (i = value)
                Next
                Invalidate()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, 标签高度, Width, Math.Max(0, Height - 标签高度))
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SelectedTabIndex = 选中
        End Sub

        Private Function 标签区域(index As Integer) As Rectangle
            Dim x = 2
            For i = 0 To index
                Dim w = TextRenderer.MeasureText(Tabs(i).Text, If(SelectedTabFont, Font)).Width + 20
                If i = index Then Return New Rectangle(x, 3, w, 标签高度 - 3)
                x += w + 2
            Next
            Return Rectangle.Empty
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, 标签高度 - 1, Width, 标签高度 - 1)
            For i = 0 To Tabs.Count - 1
                Dim r = 标签区域(i)
                e.Graphics.FillRectangle(If(i = 选中, SystemBrushes.Window, SystemBrushes.ControlLight), r)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(e.Graphics, Tabs(i).Text, If(If(i = 选中, SelectedTabFont, TabFont), Font), r, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            For i = 0 To Tabs.Count - 1
                If 标签区域(i).Contains(e.Location) Then SelectedTabIndex = i
            Next
            MyBase.OnMouseDown(e)
        End Sub
    End Class

    ''' <summary>
    ''' An empty subclass, so the window keeps the plain Windows Forms frame, whereas DotNetBar's
    ''' Office2007Form draws its own Office 2007 styled caption and border.
    ''' </summary>
    Public Class Office2007Form
        Inherits Form
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextLineAlignment As StringAlignment
        Public Property WordWrap As Boolean
    End Class

    ''' <summary>
    ''' ColorTable and Style are only stored here, and the button paints as a plain Windows Forms
    ''' Button; DotNetBar's ButtonX draws itself in the colours these select.
    ''' </summary>
    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ItemStyle

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            MyBase.OnPaint(e)
        End Sub
    End Class

    ' A panel under a title bar; a click on the title expands it to ExpandedBounds or collapses it to the title.
    Public Class ExpandablePanel
        Inherits PanelEx

        Private Const 标题高度 As Integer = 26
        Private 展开 As Boolean = True
        Public ReadOnly Property TitleStyle As New ItemStyle
        Public Property ExpandedBounds As Rectangle
        Public Property TitleText As String

        Public Property Expanded As Boolean
            Get
                Return 展开
            End Get
            Set(value As Boolean)
                展开 = value
                If value Then
                    Bounds = ExpandedBounds
                    BringToFront()
                Else
                    Height = 标题高度
                End If
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            ExpandedBounds = New Rectangle(Left, Top, CInt(ExpandedBounds.Width * factor.Width), CInt(ExpandedBounds.Height * factor.Height))
            If Not 展开 Then Height = 标题高度
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim 标题 = New Rectangle(0, 0, Width - 1, 标题高度 - 1)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, 标题)
            TextRenderer.DrawText(e.Graphics, TitleText & If(展开, " ▲", " ▼"), Font, 标题, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 标题)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Y < 标题高度 Then Expanded = Not Expanded
            MyBase.OnMouseDown(e)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ' A panel with its title (Text) over a frame; the children lie inside the frame.
    Public Class GroupPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        Public Sub New()
            Padding = New Padding(3, 21, 3, 3)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, 20, Width, 20)
            Using 粗体 As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, 粗体, New Point(6, 3), ForeColor)
            End Using
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ' Draws its items itself (the designer sets DrawMode OwnerDrawFixed).
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ' A ring filled as far as Value goes towards Maximum.
    Public Class CircularProgress
        Inherits Control
        Private 值 As Integer
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property Maximum As Integer = 100

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Value As Integer
            Get
                Return 值
            End Get
            Set(value As Integer)
                值 = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim d = Math.Min(Width, Height) - 2
            Dim r = New Rectangle((Width - d) \ 2, (Height - d) \ 2, d, d)
            If Maximum > 0 AndAlso 值 > 0 Then e.Graphics.FillPie(SystemBrushes.Highlight, r, -90, 360.0F * Math.Min(值, Maximum) / Maximum)
            e.Graphics.DrawEllipse(SystemPens.ControlDark, r)
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
