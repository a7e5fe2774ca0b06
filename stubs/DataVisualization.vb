' Stand-in for the chart control of System.Windows.Forms.DataVisualization, compiled into the
' program in place of that library when the build is not on Windows: Mono's copy of the library is
' an unfinished skeleton that throws NotImplementedException when HokenSum is made. It holds only
' the members that HokenSum.Designer.vb, Common (ChartDisp, GetGrType) and HokenSum.Display.vb
' use, and draws plainly: the title, each series' values against the axis labels (bars for Column
' and Bar, a line otherwise), the values where Label is "#VALY", and the legend where it is enabled.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only five chart types exist here, whereas the library's enumeration has many more.
    ''' </summary>
    Public Enum SeriesChartType
        Column
        Bar
        Line
        Radar
        Pie
    End Enum

    ' A collection of the chart's that has it drawn anew when it changes.
    Public Class ChartCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private ReadOnly Owner As Control

        Friend Sub New(ByVal owner As Control)
            Me.Owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class Title
        Public Property Text As String
    End Class

    Public Class TitleCollection
        Inherits ChartCollection(Of Title)
        Friend Sub New(ByVal owner As Control)
            MyBase.New(owner)
        End Sub
        Public Overloads Function Add(ByVal text As String) As Title
            Dim t As New Title With {.Text = text}
            Add(t)
            Return t
        End Function
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Enabled As Boolean = True
    End Class

    Public Class Area3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class LabelStyle
        Public Property Interval As Double
    End Class

    Public Class Axis
        ''' <summary>
        ''' These axis settings are only stored: Draw never reads them, so a label is drawn at every
        ''' point whatever Interval says. The library, unlike this, spaces labels and grid lines by
        ''' the intervals.
        ''' </summary>
        Public Property TitleAlignment As StringAlignment
        Public Property LabelStyle As New LabelStyle
        Public Property LabelAutoFitMaxFontSize As Integer
        Public Property LabelAutoFitMinFontSize As Integer
        Public Property Interval As Double
    End Class

    Public Class ChartArea
        Public Property Name As String
        ''' <summary>
        ''' Enable3D is stored, but Draw always paints flat, whereas the library draws the area in
        ''' 3D when it is set.
        ''' </summary>
        Public Property Area3DStyle As New Area3DStyle
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
    End Class

    Public Class ChartAreaCollection
        Inherits ChartCollection(Of ChartArea)
        Friend Sub New(ByVal owner As Control)
            MyBase.New(owner)
        End Sub
        Public Overloads Function Add(ByVal name As String) As ChartArea
            Dim a As New ChartArea With {.Name = name}
            Add(a)
            Return a
        End Function
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits System.Collections.ObjectModel.Collection(Of DataPoint)
        Public Overloads Function Add(ByVal y As Double) As DataPoint
            Dim p As New DataPoint With {.YValue = y}
            Add(p)
            Return p
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property LegendText As String
        Public Property ChartType As SeriesChartType
        Public Property Label As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits ChartCollection(Of Series)
        Friend Sub New(ByVal owner As Control)
            MyBase.New(owner)
        End Sub
        Public Overloads Function Add(ByVal name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartAreaCollection(Me)
        Public ReadOnly Property Legends As New ChartCollection(Of Legend)(Me)
        Public ReadOnly Property Series As New SeriesCollection(Me)
        Public ReadOnly Property Titles As New TitleCollection(Me)

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Firebrick, Color.MediumPurple, Color.Sienna}

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Public Sub SaveImage(ByVal imageStream As System.IO.Stream, ByVal format As System.Drawing.Imaging.ImageFormat)
            Using bmp As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
                Using g As Graphics = Graphics.FromImage(bmp)
                    Draw(g)
                End Using
                bmp.Save(imageStream, format)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics)
        End Sub

        Private Sub Draw(ByVal g As Graphics)
            g.Clear(BackColor)
            Dim top As Single = 4
            For Each t As Title In Titles
                Dim sz As SizeF = g.MeasureString(t.Text, Font)
                g.DrawString(t.Text, Font, Brushes.Black, (Width - sz.Width) / 2, top)
                top += sz.Height
            Next
            Dim legendWidth As Single = 0
            If Legends.Count > 0 AndAlso Legends(0).Enabled Then
                For Each s As Series In Series
                    legendWidth = Math.Max(legendWidth, g.MeasureString(s.LegendText, Font).Width + 20)
                Next
            End If
            Dim count As Integer = 0
            Dim max As Double = 1
            For Each s As Series In Series
                count = Math.Max(count, s.Points.Count)
                For Each p As DataPoint In s.Points
                    max = Math.Max(max, p.YValue)
                Next
            Next
            Dim area As New RectangleF(40, top + 8, Width - 50 - legendWidth, Height - top - 30)
            If count = 0 Or area.Width <= 0 Or area.Height <= 0 Then Exit Sub
            g.DrawLine(Pens.Black, area.Left, area.Top, area.Left, area.Bottom)
            g.DrawLine(Pens.Black, area.Left, area.Bottom, area.Right, area.Bottom)
            Dim horizontal As Boolean = Series.Count > 0 AndAlso Series(0).ChartType = SeriesChartType.Bar
            Dim slot As Single = If(horizontal, area.Height, area.Width) / count
            Dim bar As Single = slot * 0.8F / Math.Max(Series.Count, 1)
            For i As Integer = 0 To count - 1
                Dim label As String = ""
                For Each s As Series In Series
                    If i < s.Points.Count Then label = s.Points(i).AxisLabel
                Next
                If horizontal Then
                    g.DrawString(label, Font, Brushes.Black, 0, area.Top + i * slot)
                Else
                    g.DrawString(label, Font, Brushes.Black, area.Left + i * slot, area.Bottom + 2)
                End If
            Next
            For n As Integer = 0 To Series.Count - 1
                Dim s As Series = Series(n)
                Dim color As Color = Palette(n Mod Palette.Length)
                Dim last As PointF = PointF.Empty
                For i As Integer = 0 To s.Points.Count - 1
                    Dim v As Double = s.Points(i).YValue
                    Dim len As Single = CSng(v / max / 1.15) * If(horizontal, area.Width, area.Height)
                    Dim tip As PointF
                    Using b As New SolidBrush(color)
                        Select Case s.ChartType
                            Case SeriesChartType.Column
                                Dim x As Single = area.Left + i * slot + slot * 0.1F + n * bar
                                g.FillRectangle(b, x, area.Bottom - len, bar, len)
                                tip = New PointF(x, area.Bottom - len - Font.Height)
                            Case SeriesChartType.Bar
                                Dim y As Single = area.Top + i * slot + slot * 0.1F + n * bar
                                g.FillRectangle(b, area.Left, y, len, bar)
                                tip = New PointF(area.Left + len + 2, y)
                            ' Radar and Pie series come here and are drawn as a line across the
                            ' plot, whereas the library draws them as a radar web and a pie.
                            Case Else
                                Dim pt As New PointF(area.Left + i * slot + slot / 2, area.Bottom - len)
                                If i > 0 Then
                                    Using pen As New Pen(color, 2)
                                        g.DrawLine(pen, last, pt)
                                    End Using
                                End If
                                last = pt
                                tip = New PointF(pt.X, pt.Y - Font.Height)
                        End Select
                    End Using
                    If s.Label = "#VALY" Then g.DrawString(CStr(v), Font, Brushes.Black, tip)
                Next
                If legendWidth > 0 Then
                    Dim y As Single = area.Top + n * (Font.Height + 4)
                    Using b As New SolidBrush(color)
                        g.FillRectangle(b, area.Right + 8, y + 2, 10, 10)
                    End Using
                    g.DrawString(s.LegendText, Font, Brushes.Black, area.Right + 20, y)
                End If
            Next
        End Sub

    End Class

End Namespace
