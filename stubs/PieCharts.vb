' Stand-in for the outside chart library, which can't be had: its three pie chart controls. Each
' keeps its pieces under the keys they were added with and draws them as slices of their total.
Namespace DASNetPieChart

    Public Enum DAS_BkGradientStyle
        DAS_BkGradientSingle
        DAS_Anti_Diagon
        DAS_HBk
        DAS_HBk1a
        DAS_HBk2a
        DAS_VBk
        DAS_VBk1a
        DAS_VBk2a
        DAS_Vertica
    End Enum

    Public Enum DAS_BorderGradientStyle
        DAS_BorderGradientSingle
        DAS_BorderGradientTriple
        DAS_AntiDiagonal
        DAS_Anti_Radiance
        DAS_HT
        DAS_Horizon
        DAS_Hrz
        DAS_Orizona
        DAS_VBd
        DAS_VT
    End Enum

    Public Enum DAS_BorderStyle
        DAS_Rectangle
        DAS_RoundRect
        DAS_Ellipse
        DAS_Bd1
        DAS_Bd1_Bd2
    End Enum

    Public Enum DAS_LegendPosition
        DAS_NoLegend
        DAS_Left
        DAS_Right
        DAS_TopRight
        DAS_Behind
    End Enum

    ''' <summary>A piece of a pie: its share, colours and text, and how far it is pulled out and raised.</summary>
    Friend Class PiePiece
        Friend Key As String
        Friend PieColor As Color
        Friend TextColor As Color
        Friend Text As String
        Friend Percentage As Double
        Friend Hatch As Boolean
        Friend HatchColor As Color
        Friend HatchStyle As HatchStyle
        Friend Offset As Integer
        Friend Height As Integer
    End Class

    ''' <summary>What the three pie controls share: their pieces, and how a pie is drawn.</summary>
    Public MustInherit Class PieChartBase
        Inherits DasChartControl(Of DAS_BkGradientStyle, DAS_BorderGradientStyle, DAS_BorderStyle)

        Friend ReadOnly Pieces As New List(Of PiePiece)

        Public Property LineColor As Color

        ''' <summary>Sets the share of the piece added under key; False where the chart holds no such piece.</summary>
        Public Function UpdatPiecePercentage(ByVal key As String, ByVal percentage As Double, ByVal bRecalc As Boolean) As Boolean
            Dim piece As PiePiece = Pieces.Find(Function(p) p.Key = key)
            If piece Is Nothing Then Return False
            piece.Percentage = percentage
            If bRecalc Then Invalidate()
            Return True
        End Function

        Friend Function AddPiece(ByVal key As String, ByVal pieColor As Color, ByVal textColor As Color, ByVal text As String, ByVal percentage As Double, ByVal offset As Integer, ByVal height As Integer) As PiePiece
            Pieces.Add(New PiePiece With {.Key = key, .PieColor = pieColor, .TextColor = textColor, .Text = text, .Percentage = percentage, .Offset = offset, .Height = height})
            Return Pieces(Pieces.Count - 1)
        End Function

        Friend Function LegendEntries() As List(Of KeyValuePair(Of String, Color))
            Return Pieces.ConvertAll(Function(p) New KeyValuePair(Of String, Color)(p.Text, p.PieColor))
        End Function

        ''' <summary>The pie's ellipse in area, leaving room for the pieces pulled out and, in 3D, for the bands below.</summary>
        Friend Function PieBounds(ByVal area As Rectangle, ByVal flatness As Single) As RectangleF
            Dim out As Integer = If(Pieces.Count = 0, 0, Pieces.Max(Function(p) p.Offset))
            Dim below As Integer = If(flatness = 1, 0, If(Pieces.Count = 0, 0, Pieces.Max(Function(p) p.Height)))
            Dim w As Single = Math.Max(Math.Min(area.Width - 2 * out, (area.Height - 2 * out - below) / flatness), 1)
            Dim h As Single = w * flatness
            Return New RectangleF(area.X + (area.Width - w) / 2, area.Y + (area.Height - h - below) / 2, w, h)
        End Function

        ''' <summary>
        ''' One slice a piece, in the order added, sweeping its share of the total from twelve o'clock;
        ''' ringWidth above 0 leaves a ring of that width; a piece's Height draws a darker band below it.
        ''' </summary>
        Friend Sub DrawPie(ByVal g As Graphics, ByVal bounds As RectangleF, ByVal showText As Boolean, ByVal showLines As Boolean, ByVal ringWidth As Single)
            Dim total As Double = Pieces.Sum(Function(p) p.Percentage)
            If total <= 0 Then Return
            If ringWidth > 0 AndAlso ringWidth < bounds.Width / 2 Then
                Using hole As New GraphicsPath()
                    hole.AddEllipse(RectangleF.Inflate(bounds, -ringWidth, -ringWidth * bounds.Height / bounds.Width))
                    g.SetClip(hole, CombineMode.Exclude)
                End Using
            End If
            Dim slices As New List(Of RectangleF), starts As New List(Of Single), sweeps As New List(Of Single)
            Dim start As Single = -90
            For Each piece As PiePiece In Pieces
                Dim sweep As Single = CSng(360 * piece.Percentage / total)
                Dim middle As Double = (start + sweep / 2) * Math.PI / 180
                Dim slice As RectangleF = bounds
                slice.Offset(CSng(piece.Offset * Math.Cos(middle)), CSng(piece.Offset * Math.Sin(middle)))
                slices.Add(slice)
                starts.Add(start)
                sweeps.Add(sweep)
                start += sweep
            Next
            For i As Integer = 0 To Pieces.Count - 1
                Using band As New SolidBrush(ControlPaint.Dark(Pieces(i).PieColor))
                    For k As Integer = Pieces(i).Height To 1 Step -1
                        Dim lower As RectangleF = slices(i)
                        lower.Offset(0, k)
                        If sweeps(i) > 0 Then g.FillPie(band, lower.X, lower.Y, lower.Width, lower.Height, starts(i), sweeps(i))
                    Next
                End Using
            Next
            For i As Integer = 0 To Pieces.Count - 1
                Dim piece As PiePiece = Pieces(i), s As RectangleF = slices(i)
                If sweeps(i) <= 0 Then Continue For
                Using fill As Brush = If(piece.Hatch, New HatchBrush(piece.HatchStyle, piece.HatchColor, piece.PieColor), New SolidBrush(piece.PieColor))
                    g.FillPie(fill, s.X, s.Y, s.Width, s.Height, starts(i), sweeps(i))
                End Using
                If showLines Then
                    Using p As New Pen(LineColor)
                        g.DrawPie(p, s.X, s.Y, s.Width, s.Height, starts(i), sweeps(i))
                    End Using
                End If
            Next
            g.ResetClip()
            If Not showText Then Return
            For i As Integer = 0 To Pieces.Count - 1
                Dim piece As PiePiece = Pieces(i), s As RectangleF = slices(i)
                Dim middle As Double = (starts(i) + sweeps(i) / 2) * Math.PI / 180
                Dim reach As Double = If(ringWidth > 0, 1 - ringWidth / s.Width, 0.6)
                Dim at As New PointF(CSng(s.X + s.Width / 2 * (1 + reach * Math.Cos(middle))), CSng(s.Y + s.Height / 2 * (1 + reach * Math.Sin(middle))))
                Dim label As String = (piece.Text & " " & (100 * piece.Percentage / total).ToString("F" & Precision) & "%").Trim()
                Using b As New SolidBrush(piece.TextColor), f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    g.DrawString(label, Font, b, at, f)
                End Using
            Next
        End Sub
    End Class

    Public Class DAS_Net_PieChart
        Inherits PieChartBase

        Public Property LegendVisible As Boolean
        Public Property MultiColorPieBorder As Boolean
        Public Property NoLine As Boolean
        Public Property PieGradient As Boolean
        Public Property PieTextVisible As Boolean
        Public Property RingInnerText As Boolean
        Public Property RingPie As Boolean
        Public Property DefualtPieColor As Color
        Public Property LegendBkColor As Color
        Public Property PieBorderDarkColor As Color
        Public Property PieBorderLightColor As Color
        Public Property PieGradientColor As Color
        Public Property PieGradientType As DAS_BkGradientStyle
        Public Property PieBorderGradientType As DAS_BorderGradientStyle
        Public Property PieBorderGradientAngle As Integer
        Public Property PieBorderLength As Integer
        Public Property PieGradientAngle As Integer
        Public Property PieBlackWhiteRate As Single
        Public Property PieBorderGradientRate As Single
        Public Property PieGradientRate As Single
        Public Property PieInnerBorderSize As Single
        Public Property PieShinePosition As Single
        Public Property PieTransparency As Single

        Public Sub AddPieChartPiece(ByVal key As String, ByVal pieColor As Color, ByVal textColor As Color, ByVal text As String, ByVal percentage As Double,
                                    Optional ByVal bHatch As Boolean = False, Optional ByVal hatchColor As Color = Nothing, Optional ByVal hatchStyle As HatchStyle = HatchStyle.Horizontal)
            With AddPiece(key, pieColor, textColor, text, percentage, 0, 0)
                .Hatch = bHatch
                .HatchColor = hatchColor
                .HatchStyle = hatchStyle
            End With
        End Sub

        Friend Overrides Sub PaintChart(ByVal g As Graphics, ByVal body As Rectangle)
            PaintBackdrop(g, body, True)
            Dim area As Rectangle = Rectangle.Inflate(body, -6, -6)
            If LegendVisible Then TakeLegend(g, area, LegendEntries(), DockStyle.Right, LegendBkColor)
            Dim bounds As RectangleF = PieBounds(area, 1)
            DrawPie(g, bounds, PieTextVisible, Not NoLine, If(RingPie, bounds.Width / 4, 0))
        End Sub
    End Class

    Public Class DAS_Net_FlatPieChart
        Inherits PieChartBase

        Public Property FooterVisible As Boolean
        Public Property HeaderVisible As Boolean
        Public Property NoLine As Boolean
        Public Property PieGradient As Boolean
        Public Property RingPie As Boolean
        Public Property TextVisible As Boolean
        Public Property DefualtBkColor As Color
        Public Property FooterColor As Color
        Public Property HeaderColor As Color
        Public Property LegendColor As Color
        Public Property PieGradientColor As Color
        Public Property LegendPosition As DAS_LegendPosition
        Public Property FooterFont As Font
        Public Property HeaderFont As Font
        Public Property BottomGap As Integer
        Public Property LeftGap As Integer
        Public Property RightGap As Integer
        Public Property RingWidth As Integer
        Public Property TopGap As Integer
        Public Property PieGradientRate As Single
        Public Property FooterTitle As String
        Public Property HeaderTitle As String

        Public Sub AddPieChartPiece(ByVal key As String, ByVal pieColor As Color, ByVal textColor As Color, ByVal text As String, ByVal percentage As Double, ByVal offset As Integer)
            AddPiece(key, pieColor, textColor, text, percentage, offset, 0)
        End Sub

        Friend Overrides Sub PaintChart(ByVal g As Graphics, ByVal body As Rectangle)
            PaintBackdrop(g, body, True)
            Dim area As Rectangle = Rectangle.Inflate(body, -6, -6)
            If HeaderVisible Then TakeTitle(g, area, HeaderTitle, HeaderFont, HeaderColor, True)
            If FooterVisible Then TakeTitle(g, area, FooterTitle, FooterFont, FooterColor, False)
            Select Case LegendPosition
                Case DAS_LegendPosition.DAS_Left
                    TakeLegend(g, area, LegendEntries(), DockStyle.Left, LegendColor)
                Case DAS_LegendPosition.DAS_Right
                    TakeLegend(g, area, LegendEntries(), DockStyle.Right, LegendColor)
                Case DAS_LegendPosition.DAS_Behind
                    TakeLegend(g, area, LegendEntries(), DockStyle.Bottom, LegendColor)
            End Select
            DrawPie(g, PieBounds(area, 1), TextVisible, Not NoLine, If(RingPie, RingWidth, 0))
            If LegendPosition = DAS_LegendPosition.DAS_TopRight Then TakeLegend(g, area, LegendEntries(), DockStyle.None, LegendColor)
        End Sub
    End Class

    Public Class DAS_Net_3DPieChart
        Inherits PieChartBase

        Public Property LegendVisible As Boolean
        Public Property NoPieLine As Boolean
        Public Property PieCenterGradient As Boolean
        Public Property PieGradient As Boolean
        Public Property PieTextVisible As Boolean
        Public Property DefualtPieBkColor As Color
        Public Property LegendBkColor As Color
        Public Property PieGradientColor As Color
        Public Property PieBlackWhiteRate As Single
        Public Property PieGradientRate As Single
        Public Property PieTransparency As Single

        Public Sub AddPieChartPiece(ByVal key As String, ByVal pieColor As Color, ByVal textColor As Color, ByVal text As String, ByVal percentage As Double, ByVal offset As Integer, ByVal height As Integer)
            AddPiece(key, pieColor, textColor, text, percentage, offset, height)
        End Sub

        Friend Overrides Sub PaintChart(ByVal g As Graphics, ByVal body As Rectangle)
            PaintBackdrop(g, body, True)
            Dim area As Rectangle = Rectangle.Inflate(body, -6, -6)
            If LegendVisible Then TakeLegend(g, area, LegendEntries(), DockStyle.Right, LegendBkColor)
            DrawPie(g, PieBounds(area, 0.6F), PieTextVisible, Not NoPieLine, 0)
        End Sub
    End Class
End Namespace
