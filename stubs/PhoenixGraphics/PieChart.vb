' Stand-in for the maker's chart library (PhoenixGraphics.dll): a pie chart control that
' draws its items as a tilted pie with a thickness, pulls slices out by their offset, shows
' their texts, raises ItemClicked for the slice under a click and saves the drawing to a file.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms

Namespace PhoenixGraphics.Windows.Forms

    Public Class PieChartItem
        Public Property Weight As Double
        Public Property Color As Color
        Public Property Text As String
        Public Property ToolTipText As String
        Friend Owner As Control
        Private _offset As Single
        Public Property Offset As Single
            Get
                Return _offset
            End Get
            Set(ByVal v As Single)
                _offset = v
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Sub New(ByVal weight As Double, ByVal color As Color, ByVal text As String, ByVal toolTipText As String, ByVal offset As Single)
            Me.Weight = weight
            Me.Color = color
            Me.Text = text
            Me.ToolTipText = toolTipText
            Me.Offset = offset
        End Sub
    End Class

    Public Class PieChartStyle
        Public Property SurfaceAlphaTransparency As Single = 1
        Public Property EdgeBrightnessFactor As Single = -0.3F
        Public Property SurfaceBrightnessFactor As Single = 0
    End Class

    Public Class PieChart
        Inherits Control

        Public Enum TextDisplayTypes
            Always
            FitOnly
            Never
        End Enum

        Public Class PieChartItemEventArgs
            Inherits EventArgs
            Public ReadOnly Property Item As PieChartItem
            Public Sub New(ByVal item As PieChartItem)
                Me.Item = item
            End Sub
        End Class

        Public Class PieChartItemCollection
            Inherits Collection(Of PieChartItem)
            Private ReadOnly owner As PieChart
            Public Sub New(ByVal owner As PieChart)
                Me.owner = owner
            End Sub
            Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As PieChartItem)
                item.Owner = owner
                MyBase.InsertItem(index, item)
                owner.Invalidate()
            End Sub
            Protected Overrides Sub ClearItems()
                MyBase.ClearItems()
                owner.Invalidate()
            End Sub
        End Class

        Public Event ItemClicked(ByVal sender As Object, ByVal e As PieChartItemEventArgs)

        Public ReadOnly Property Items As PieChartItemCollection
        Public ReadOnly Property ItemStyle As New PieChartStyle
        Public ReadOnly Property FocusedItemStyle As New PieChartStyle
        Public Property ShowToolTips As Boolean = False
        Private _radius As Single = 100, _thickness As Single = 10, _rotation As Single = 0, _inclination As Single = CSng(Math.PI / 6)
        Private _autoSize As Boolean = False, _showEdges As Boolean = True, _textMode As TextDisplayTypes = TextDisplayTypes.Always

        ' Each drawing setting repaints the chart when it changes.
        Private Sub Cambiar(Of T)(ByRef campo As T, ByVal valor As T)
            campo = valor
            Invalidate()
        End Sub

        Public Property Radius As Single
            Get
                Return _radius
            End Get
            Set(ByVal v As Single)
                Cambiar(_radius, v)
            End Set
        End Property
        Public Property Thickness As Single
            Get
                Return _thickness
            End Get
            Set(ByVal v As Single)
                Cambiar(_thickness, v)
            End Set
        End Property
        Public Property Rotation As Single
            Get
                Return _rotation
            End Get
            Set(ByVal v As Single)
                Cambiar(_rotation, v)
            End Set
        End Property
        Public Property Inclination As Single
            Get
                Return _inclination
            End Get
            Set(ByVal v As Single)
                Cambiar(_inclination, v)
            End Set
        End Property
        Public Property AutoSizePie As Boolean
            Get
                Return _autoSize
            End Get
            Set(ByVal v As Boolean)
                Cambiar(_autoSize, v)
            End Set
        End Property
        Public Property ShowEdges As Boolean
            Get
                Return _showEdges
            End Get
            Set(ByVal v As Boolean)
                Cambiar(_showEdges, v)
            End Set
        End Property
        Public Property TextDisplayMode As TextDisplayTypes
            Get
                Return _textMode
            End Get
            Set(ByVal v As TextDisplayTypes)
                Cambiar(_textMode, v)
            End Set
        End Property

        Private focused As PieChartItem
        Private ReadOnly tip As New ToolTip

        Public Sub New()
            Items = New PieChartItemCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        ''' <summary>Size the chart takes at the current radius, plus the padding.</summary>
        Public Function GetChartSize(ByVal pad As Padding) As Size
            Dim extra As Single = 2 * MaxOffset()
            Return New Size(CInt(2 * Radius + extra) + pad.Horizontal, CInt(2 * Radius * Squash() + Depth() + extra) + pad.Vertical)
        End Function

        Public Sub SaveAs(ByVal fileName As String, ByVal format As ImageFormat, ByVal size As Size, ByVal pad As Padding)
            Using bmp As New Bitmap(size.Width, size.Height)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(BackColor)
                    Draw(g, New Rectangle(pad.Left, pad.Top, size.Width - pad.Horizontal, size.Height - pad.Vertical))
                End Using
                bmp.Save(fileName, format)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, Area())
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim item As PieChartItem = ItemAt(e.Location)
            If item Is focused Then Return
            focused = item
            tip.SetToolTip(Me, If(ShowToolTips AndAlso item IsNot Nothing, item.ToolTipText, Nothing))
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim item As PieChartItem = ItemAt(e.Location)
            If item IsNot Nothing Then RaiseEvent ItemClicked(Me, New PieChartItemEventArgs(item))
        End Sub

        ' ---- geometry ----

        Private Function Area() As Rectangle
            Return New Rectangle(Padding.Left, Padding.Top, ClientSize.Width - Padding.Horizontal, ClientSize.Height - Padding.Vertical)
        End Function

        Private Function Squash() As Single
            Return CSng(Math.Max(0.05, Math.Sin(Inclination)))
        End Function

        Private Function Depth() As Single
            Return CSng(Thickness * Math.Cos(Inclination))
        End Function

        Private Function MaxOffset() As Single
            Dim m As Single = 0
            For Each item As PieChartItem In Items
                m = Math.Max(m, item.Offset)
            Next
            Return m
        End Function

        Private Function TotalWeight() As Double
            Dim t As Double = 0
            For Each item As PieChartItem In Items
                t += Math.Max(0, item.Weight)
            Next
            Return t
        End Function

        Private Function RadiusIn(ByVal area As Rectangle) As Single
            If Not AutoSizePie Then Return Radius
            Dim extra As Single = 2 * MaxOffset()
            Dim porAncho As Single = (area.Width - extra) / 2
            Dim porAlto As Single = (area.Height - extra - Depth()) / (2 * Squash())
            Return Math.Max(1, Math.Min(porAncho, porAlto))
        End Function

        ''' <summary>Start angle and sweep, in degrees, of each slice.</summary>
        Private Function Angles() As List(Of Single())
            Dim lista As New List(Of Single())
            Dim total As Double = TotalWeight()
            Dim inicio As Single = CSng(Rotation * 180 / Math.PI)
            For Each item As PieChartItem In Items
                Dim barrido As Single = If(total > 0, CSng(360 * Math.Max(0, item.Weight) / total), 0)
                lista.Add(New Single() {inicio, barrido})
                inicio += barrido
            Next
            Return lista
        End Function

        ''' <summary>Centre of a slice, moved out along its middle angle by its offset.</summary>
        Private Function SliceCentre(ByVal area As Rectangle, ByVal item As PieChartItem, ByVal angulo() As Single) As PointF
            Dim medio As Double = (angulo(0) + angulo(1) / 2) * Math.PI / 180
            Dim cx As Single = area.Left + area.Width / 2.0F
            Dim cy As Single = area.Top + (area.Height - Depth()) / 2.0F
            Return New PointF(CSng(cx + item.Offset * Math.Cos(medio)), CSng(cy + item.Offset * Math.Sin(medio) * Squash()))
        End Function

        Private Function ItemAt(ByVal p As Point) As PieChartItem
            Dim area As Rectangle = Me.Area()
            Dim r As Single = RadiusIn(area)
            Dim angulos As List(Of Single()) = Angles()
            For i As Integer = 0 To Items.Count - 1
                Dim c As PointF = SliceCentre(area, Items(i), angulos(i))
                Dim dx As Double = p.X - c.X
                Dim dy As Double = (p.Y - c.Y) / Squash()
                If dx * dx + dy * dy > r * r Then Continue For
                Dim a As Double = Math.Atan2(dy, dx) * 180 / Math.PI - angulos(i)(0)
                a = ((a Mod 360) + 360) Mod 360
                If a <= angulos(i)(1) Then Return Items(i)
            Next
            Return Nothing
        End Function

        ' ---- drawing ----

        Private Shared Function Tone(ByVal c As Color, ByVal brillo As Single, ByVal alfa As Single) As Color
            Dim f As Func(Of Integer, Integer) = Function(v) CInt(Math.Max(0, Math.Min(255, If(brillo >= 0, v + (255 - v) * brillo, v * (1 + brillo)))))
            Return Color.FromArgb(CInt(Math.Max(0, Math.Min(1, alfa)) * 255), f(c.R), f(c.G), f(c.B))
        End Function

        Private Sub Draw(ByVal g As Graphics, ByVal area As Rectangle)
            If Items.Count = 0 OrElse area.Width <= 0 OrElse area.Height <= 0 Then Return
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r As Single = RadiusIn(area)
            Dim alto As Single = 2 * r * Squash()
            Dim angulos As List(Of Single()) = Angles()
            ' The side first, one layer a pixel down to the depth, then the top surface.
            For capa As Integer = CInt(Depth()) To 0 Step -1
                For i As Integer = 0 To Items.Count - 1
                    If angulos(i)(1) <= 0 Then Continue For
                    Dim item As PieChartItem = Items(i)
                    Dim estilo As PieChartStyle = If(item Is focused, FocusedItemStyle, ItemStyle)
                    Dim c As PointF = SliceCentre(area, item, angulos(i))
                    Dim rect As New RectangleF(c.X - r, c.Y - alto / 2 + capa, 2 * r, alto)
                    Dim brillo As Single = If(capa = 0, estilo.SurfaceBrightnessFactor, estilo.EdgeBrightnessFactor)
                    Using b As New SolidBrush(Tone(item.Color, brillo, estilo.SurfaceAlphaTransparency))
                        g.FillPie(b, rect.X, rect.Y, rect.Width, rect.Height, angulos(i)(0), angulos(i)(1))
                    End Using
                    If capa = 0 AndAlso ShowEdges Then
                        Using p As New Pen(Tone(item.Color, estilo.EdgeBrightnessFactor, 1))
                            g.DrawPie(p, rect.X, rect.Y, rect.Width, rect.Height, angulos(i)(0), angulos(i)(1))
                        End Using
                    End If
                Next
            Next
            If TextDisplayMode = TextDisplayTypes.Never Then Return
            For i As Integer = 0 To Items.Count - 1
                Dim item As PieChartItem = Items(i)
                Dim medio As Double = (angulos(i)(0) + angulos(i)(1) / 2) * Math.PI / 180
                Dim c As PointF = SliceCentre(area, item, angulos(i))
                Dim tam As SizeF = g.MeasureString(item.Text, Font)
                ' FitOnly: the text shows where it fits within the slice's arc at half the radius.
                If TextDisplayMode = TextDisplayTypes.FitOnly AndAlso tam.Width > r * angulos(i)(1) * Math.PI / 360 Then Continue For
                Dim x As Single = CSng(c.X + r / 2 * Math.Cos(medio)) - tam.Width / 2
                Dim y As Single = CSng(c.Y + alto / 4 * Math.Sin(medio)) - tam.Height / 2
                Using b As New SolidBrush(ForeColor)
                    g.DrawString(item.Text, Font, b, x, y)
                End Using
            Next
        End Sub

    End Class

End Namespace
