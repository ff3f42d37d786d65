' A plain stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's throws
' NotImplementedException at Chart.ChartAreas.Add), drawing a bar per point.
'
' Only the members that Flashcards.Designer.vb, Reviewer.Designer.vb, Flashcards.PlotGraph and
' Reviewer.PlotGraph use are here. The assembly is named LorsaVia.Charting so that Mono's
' System.Windows.Forms.DataVisualization is not the one loaded. It renders no chart types,
' styles, legends or axes scales: each point is a bar whose height is its first Y value
' relative to the largest, with its X value written under it and the axis titles as text.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Globalization

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' A control that draws the points of its series as bars in one plot area.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly mChartAreas As ChartAreaCollection
        Private ReadOnly mSeries As SeriesCollection
        Private ReadOnly mLegends As LegendCollection
        Private mDataSource As Object
        Private mInitializing As Boolean

        Private Shared ReadOnly BarColors() As Color = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Firebrick}

        Public Sub New()
            mChartAreas = New ChartAreaCollection(Me)
            mSeries = New SeriesCollection(Me)
            mLegends = New LegendCollection(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>The plot areas; only the first is drawn, and all series are drawn in it.</summary>
        Public ReadOnly Property ChartAreas() As ChartAreaCollection
            Get
                Return mChartAreas
            End Get
        End Property

        ''' <summary>The series whose points are drawn, in order.</summary>
        Public ReadOnly Property Series() As SeriesCollection
            Get
                Return mSeries
            End Get
        End Property

        ''' <summary>The legends; kept but never drawn.</summary>
        Public ReadOnly Property Legends() As LegendCollection
            Get
                Return mLegends
            End Get
        End Property

        ''' <summary>
        ''' Rows for the series that name an XValueMember and YValueMembers: a DataTable, DataView,
        ''' BindingSource or any list of DataRows or objects with those properties.
        ''' </summary>
        Public Property DataSource() As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInitializing = False
            Invalidate()
        End Sub

        ''' <summary>Repaints after a change to an area, series or point, once initialised.</summary>
        Friend Sub Changed()
            If Not mInitializing Then Invalidate()
        End Sub

        ''' <summary>
        ''' Draws a bar per point of every series, heights proportional to the largest value, the X
        ''' values under the bars, the largest value and 0 beside the Y axis, and the titles of
        ''' Axes(0) (under the plot) and Axes(1) (up its left side).
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim xTitle As String = String.Empty
            Dim yTitle As String = String.Empty
            If mChartAreas.Count > 0 Then
                xTitle = If(mChartAreas(0).Axes(0).Title, String.Empty)
                yTitle = If(mChartAreas(0).Axes(1).Title, String.Empty)
            End If

            Dim labels As New List(Of String)
            Dim values As New List(Of Double)
            Dim seriesOf As New List(Of Integer)
            For S As Integer = 0 To mSeries.Count - 1
                CollectPoints(mSeries(S), labels, values)
                Do While seriesOf.Count < values.Count
                    seriesOf.Add(S)
                Loop
            Next

            Dim maxValue As Double = 0
            For Each V As Double In values
                If V > maxValue Then maxValue = V
            Next
            If maxValue <= 0 Then maxValue = 1
            Dim maxText As String = maxValue.ToString("G6", CultureInfo.CurrentCulture)

            ' Margins: the Y title and value labels at the left, the X labels and title below.
            Dim lineHeight As Integer = Font.Height
            Dim leftMargin As Integer = CInt(g.MeasureString(maxText, Font).Width) + 4
            If yTitle.Length > 0 Then leftMargin += lineHeight
            Dim bottomMargin As Integer = lineHeight + 2
            If xTitle.Length > 0 Then bottomMargin += lineHeight
            Dim plot As New Rectangle(leftMargin, lineHeight \ 2 + 2,
                                      ClientSize.Width - leftMargin - 6, ClientSize.Height - lineHeight \ 2 - 2 - bottomMargin)
            If plot.Width < 2 OrElse plot.Height < 2 Then Return

            Using textBrush As New SolidBrush(ForeColor), axisPen As New Pen(ForeColor)
                Dim centre As New StringFormat With {.Alignment = StringAlignment.Center}
                Dim right As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}

                ' A bar per point, each in an equal slot along the X axis.
                If values.Count > 0 Then
                    Dim slot As Single = CSng(plot.Width / values.Count)
                    Dim barWidth As Single = Math.Max(1.0F, slot * 0.6F)
                    For I As Integer = 0 To values.Count - 1
                        Dim barHeight As Single = CSng(plot.Height * Math.Max(0, values(I)) / maxValue)
                        Dim x As Single = plot.Left + slot * I + (slot - barWidth) / 2
                        Using barBrush As New SolidBrush(BarColors(seriesOf(I) Mod BarColors.Length))
                            g.FillRectangle(barBrush, x, plot.Bottom - barHeight, barWidth, barHeight)
                        End Using
                        g.DrawString(labels(I), Font, textBrush,
                                     New RectangleF(plot.Left + slot * I, plot.Bottom + 2, slot, lineHeight), centre)
                    Next
                End If

                g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                g.DrawString(maxText, Font, textBrush, New RectangleF(0, plot.Top - lineHeight \ 2, plot.Left - 2, lineHeight), right)
                g.DrawString("0", Font, textBrush, New RectangleF(0, plot.Bottom - lineHeight \ 2, plot.Left - 2, lineHeight), right)

                If xTitle.Length > 0 Then
                    g.DrawString(xTitle, Font, textBrush,
                                 New RectangleF(plot.Left, plot.Bottom + 2 + lineHeight, plot.Width, lineHeight), centre)
                End If
                If yTitle.Length > 0 Then
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.TranslateTransform(0, plot.Top + plot.Height / 2.0F)
                    g.RotateTransform(-90)
                    g.DrawString(yTitle, Font, textBrush, New RectangleF(-plot.Height / 2.0F, 0, plot.Height, lineHeight), centre)
                    g.Restore(state)
                End If
            End Using
        End Sub

        ''' <summary>
        ''' Adds a label and value per point of a series: from the DataSource rows when the series
        ''' names both members and a DataSource is set, otherwise from its Points.
        ''' </summary>
        Private Sub CollectPoints(ByVal ser As Series, ByVal labels As List(Of String), ByVal values As List(Of Double))
            Dim yMember As String = If(ser.YValueMembers, String.Empty).Split(","c)(0).Trim()
            If mDataSource IsNot Nothing AndAlso Not String.IsNullOrEmpty(ser.XValueMember) AndAlso yMember.Length > 0 Then
                Dim rows As IEnumerable
                If TypeOf mDataSource Is IListSource Then
                    rows = DirectCast(mDataSource, IListSource).GetList()
                Else
                    rows = TryCast(mDataSource, IEnumerable)
                End If
                If rows Is Nothing Then Return
                For Each Row As Object In rows
                    labels.Add(Convert.ToString(MemberOf(Row, ser.XValueMember), CultureInfo.CurrentCulture))
                    values.Add(ToDouble(MemberOf(Row, yMember)))
                Next
            Else
                For Each Pt As DataPoint In ser.Points
                    labels.Add(Convert.ToString(Pt.XValue, CultureInfo.CurrentCulture))
                    values.Add(If(Pt.YValues.Length > 0, Pt.YValues(0), 0))
                Next
            End If
        End Sub

        ''' <summary>The named column of a DataRow, or the named property of a DataRowView or object.</summary>
        Private Shared Function MemberOf(ByVal row As Object, ByVal member As String) As Object
            If TypeOf row Is DataRow Then Return DirectCast(row, DataRow)(member)
            Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(member, True)
            If prop Is Nothing Then Return Nothing
            Return prop.GetValue(row)
        End Function

        ''' <summary>A value as a Double; Nothing, DBNull and text that is not a number give 0.</summary>
        Friend Shared Function ToDouble(ByVal value As Object) As Double
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return 0
            Try
                Return Convert.ToDouble(value, CultureInfo.CurrentCulture)
            Catch ex As FormatException
                Return 0
            Catch ex As InvalidCastException
                Return 0
            End Try
        End Function
    End Class

    ''' <summary>A chart element with a name, known to the chart it has been added to.</summary>
    Public MustInherit Class ChartNamedElement
        Private mName As String = String.Empty

        Public Property Name() As String
            Get
                Return mName
            End Get
            Set(ByVal value As String)
                mName = value
            End Set
        End Property

        ''' <summary>The chart whose collection holds this element, or Nothing.</summary>
        Friend Property Chart() As Chart

        Friend Sub Changed()
            If Chart IsNot Nothing Then Chart.Changed()
        End Sub
    End Class

    ''' <summary>
    ''' A collection of named elements: Add, Clear, Item by index or by name. Changes repaint the
    ''' chart.
    ''' </summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly mChart As Chart

        Friend Sub New(ByVal owner As Chart)
            mChart = owner
        End Sub

        ''' <summary>The element with this name; ArgumentException if there is none.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each Element As T In Me
                    If Element.Name = name Then Return Element
                Next
                Throw New ArgumentException("No chart element is named '" & name & "'.", NameOf(name))
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            item.Chart = mChart
            mChart.Changed()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            item.Chart = mChart
            mChart.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me.Items(index).Chart = Nothing
            MyBase.RemoveItem(index)
            mChart.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each Element As T In Me
                Element.Chart = Nothing
            Next
            MyBase.ClearItems()
            mChart.Changed()
        End Sub
    End Class

    ''' <summary>The chart's plot areas.</summary>
    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)

        Friend Sub New(ByVal owner As Chart)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>The chart's series.</summary>
    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Friend Sub New(ByVal owner As Chart)
            MyBase.New(owner)
        End Sub

        ''' <summary>Adds and returns a new series with this name.</summary>
        Public Overloads Function Add(ByVal name As String) As Series
            Dim NewSeries As New Series With {.Name = name}
            Add(NewSeries)
            Return NewSeries
        End Function
    End Class

    ''' <summary>The chart's legends.</summary>
    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)

        Friend Sub New(ByVal owner As Chart)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>A legend; kept by name only and never drawn.</summary>
    Public Class Legend
        Inherits ChartNamedElement
    End Class

    ''' <summary>A plot area with four axes: Axes(0) X, Axes(1) Y, Axes(2) X2, Axes(3) Y2.</summary>
    Public Class ChartArea
        Inherits ChartNamedElement

        Private ReadOnly mAxes() As Axis

        Public Sub New()
            mAxes = New Axis() {New Axis(Me), New Axis(Me), New Axis(Me), New Axis(Me)}
        End Sub

        Public ReadOnly Property Axes() As Axis()
            Get
                Return mAxes
            End Get
        End Property
    End Class

    ''' <summary>An axis: its title, drawn as text, and its major grid (kept, not drawn).</summary>
    Public Class Axis
        Private ReadOnly mArea As ChartArea
        Private ReadOnly mMajorGrid As New Grid()
        Private mTitle As String = String.Empty

        Friend Sub New(ByVal area As ChartArea)
            mArea = area
        End Sub

        Public Property Title() As String
            Get
                Return mTitle
            End Get
            Set(ByVal value As String)
                mTitle = value
                mArea.Changed()
            End Set
        End Property

        Public ReadOnly Property MajorGrid() As Grid
            Get
                Return mMajorGrid
            End Get
        End Property
    End Class

    ''' <summary>Grid lines of an axis; the interval is kept but no lines are drawn.</summary>
    Public Class Grid
        Public Property Interval() As Double
    End Class

    ''' <summary>
    ''' A series of points, drawn as bars. Its points come from Points, or, when the chart has a
    ''' DataSource, from the XValueMember and (first of the comma-separated) YValueMembers columns.
    ''' </summary>
    Public Class Series
        Inherits ChartNamedElement

        Private ReadOnly mPoints As DataPointCollection
        Private mChartArea As String = String.Empty
        Private mXValueMember As String = String.Empty
        Private mYValueMembers As String = String.Empty

        Public Sub New()
            mPoints = New DataPointCollection(Me)
        End Sub

        ''' <summary>The name of the area to plot in; kept, as all series are drawn in the first.</summary>
        Public Property ChartArea() As String
            Get
                Return mChartArea
            End Get
            Set(ByVal value As String)
                mChartArea = value
            End Set
        End Property

        ''' <summary>Y values a point holds; kept, as only the first is drawn.</summary>
        Public Property YValuesPerPoint() As Integer = 1

        ''' <summary>Kept, as no markers are drawn.</summary>
        Public Property MarkerBorderWidth() As Integer = 1

        Public Property XValueMember() As String
            Get
                Return mXValueMember
            End Get
            Set(ByVal value As String)
                mXValueMember = value
                Changed()
            End Set
        End Property

        Public Property YValueMembers() As String
            Get
                Return mYValueMembers
            End Get
            Set(ByVal value As String)
                mYValueMembers = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property Points() As DataPointCollection
            Get
                Return mPoints
            End Get
        End Property
    End Class

    ''' <summary>A point: its X value, written under its bar, and its Y values.</summary>
    Public Class DataPoint
        Public Property XValue() As Object
        Public Property YValues() As Double() = New Double() {}
    End Class

    ''' <summary>The points of a series. Changes repaint the chart.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly mSeries As Series

        Friend Sub New(ByVal owner As Series)
            mSeries = owner
        End Sub

        ''' <summary>Adds a point with this X value and these Y values; returns its index.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue() As Object) As Integer
            Dim Ys(yValue.Length - 1) As Double
            For I As Integer = 0 To yValue.Length - 1
                Ys(I) = Chart.ToDouble(yValue(I))
            Next
            Add(New DataPoint With {.XValue = xValue, .YValues = Ys})
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            mSeries.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            mSeries.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mSeries.Changed()
        End Sub
    End Class

End Namespace
