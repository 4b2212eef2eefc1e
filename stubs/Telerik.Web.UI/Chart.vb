' Stand-in for the Telerik control library: RadChart and its Telerik.Charting object model; the chart is drawn as a
' plain HTML table of its series values with proportional bars.
Imports System.Drawing
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Charting
Imports Telerik.Charting.Styles

Namespace Telerik.Charting.Styles

    Public Enum FillType
        Solid
        Gradient
        Hatch
        Image
        ComplexGradient
    End Enum

    Public Enum GradientFillStyle
        Linear
        Center
        Inner
        Outer
        Vertical
        Horizontal
    End Enum

    Public Enum ChartAxisLayoutMode
        Normal
        Inside
        Between
    End Enum

    Public Enum ChartValueFormat
        None
        General
        Number
        Currency
        Percent
        ShortTime
        ShortDate
        LongDate
        LongTime
    End Enum

    Public Enum AlignedPositions
        None
        Center
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class FillSettings
        Public Property GradientMode As GradientFillStyle
    End Class

    Public Class FillStyle
        Public Property FillType As FillType
        Public Property MainColor As Color
        Public Property SecondColor As Color
        Public ReadOnly Property FillSettings As New FillSettings()
    End Class

    Public Class StyleBorder
        Public Property Visible As Boolean = True
        Public Property Width As Single
        Public Property Color As Color
    End Class

    Public Class Corners
        ''' <summary>
        ''' text and culture are ignored and a default Corners comes back, whereas Telerik's
        ''' Corners.Parse reads the corner settings from the text.
        ''' </summary>
        Public Shared Function Parse(text As String, culture As CultureInfo) As Corners
            Return New Corners()
        End Function
    End Class

    Public Class StyleChart
        Public ReadOnly Property Border As New StyleBorder()
        Public ReadOnly Property FillStyle As New FillStyle()
        Public Property Corners As Corners
        Public Property BarWidthPercent As Decimal
    End Class

    Public Class StylePosition
        Public Property AlignedPosition As AlignedPositions
    End Class

    Public Class StyleLabel
        Public ReadOnly Property Position As New StylePosition()
    End Class

    Public Class StyleGridLine
        Public Property Visible As Boolean = True
    End Class

    Public Class StyleAxis
        Public Property ValueFormat As ChartValueFormat
        Public Property CustomFormat As String = ""
        Public ReadOnly Property LabelAppearance As New StyleLabel()
        Public ReadOnly Property MinorGridLines As New StyleGridLine()
    End Class

    Public Class StyleSeries
        Public Property ShowLabels As Boolean = True
        Public Property LegendDisplayMode As ChartSeriesLegendDisplayMode
        Public ReadOnly Property FillStyle As New FillStyle()
    End Class

    Public Class StyleSeriesItem
        Public ReadOnly Property FillStyle As New FillStyle()
    End Class

    Public Class StyleTextProperties
        Public Property Font As Font
        Public Property Color As Color
    End Class

    Public Class StyleTextBlock
        Public ReadOnly Property TextProperties As New StyleTextProperties()
    End Class

    ''' <summary>Appearance of the plot area, legend and title.</summary>
    Public Class StyleBox
        Public Property Visible As Boolean = True
        Public ReadOnly Property Border As New StyleBorder()
        Public ReadOnly Property FillStyle As New FillStyle()
    End Class

End Namespace

Namespace Telerik.Charting

    Public Enum ChartSeriesType
        Bar
        StackedBar
        StackedBar100
        Pie
        Line
        Area
    End Enum

    Public Enum ChartSeriesLegendDisplayMode
        [Nothing]
        SeriesName
        ItemLabels
    End Enum

    Public Class TextBlock
        Public Property Text As String = ""
        Public ReadOnly Property Appearance As New StyleTextBlock()
    End Class

    Public Class ChartBaseLabel
        Public ReadOnly Property TextBlock As New TextBlock()
        Public ReadOnly Property Appearance As New StyleBox()
    End Class

    Public Class ChartTitle
        Inherits ChartBaseLabel
    End Class

    Public Class ChartLegend
        Inherits ChartBaseLabel

        Public Property Visible As Boolean = True
    End Class

    Public Class ChartAxis
        Public ReadOnly Property Appearance As New StyleAxis()
        Public Property AutoScale As Boolean = True
        Public Property LabelStep As Integer = 1
        Public Property LayoutMode As ChartAxisLayoutMode
        Friend ReadOnly Labels As New List(Of Double)

        ''' <summary>Axis values from, from+step, ... to (dates as OLE automation values).</summary>
        Public Sub AddRange(from As Double, [to] As Double, [step] As Double)
            Dim v As Double = from
            While v <= [to]
                Labels.Add(v)
                v += [step]
            End While
        End Sub

        Friend Function LabelText(index As Integer) As String
            If index >= Labels.Count Then Return (index + 1).ToString()
            ' Only ShortDate and LongDate are formatted; Currency, Percent and the other formats
            ' give the bare number, where Telerik's axis applies them. A row with no stored value
            ' is labelled by its position, so without AddRange row 0 reads 1.
            Select Case Appearance.ValueFormat
                Case ChartValueFormat.ShortDate, ChartValueFormat.LongDate
                    Dim d As DateTime = DateTime.FromOADate(Labels(index))
                    Return If(Appearance.CustomFormat <> "", d.ToString(Appearance.CustomFormat), d.ToShortDateString())
                Case Else
                    Return Labels(index).ToString(CultureInfo.CurrentCulture)
            End Select
        End Function
    End Class

    Public Class ChartXAxis
        Inherits ChartAxis
    End Class

    Public Class ChartYAxis
        Inherits ChartAxis
    End Class

    Public Class ChartPlotArea
        Public ReadOnly Property XAxis As New ChartXAxis()
        Public ReadOnly Property YAxis As New ChartYAxis()
        Public ReadOnly Property Appearance As New StyleBox()
        Public ReadOnly Property EmptySeriesMessage As New ChartBaseLabel()
    End Class

    Public Class ActiveRegion
        Public Property Tooltip As String = ""
        Public Property Url As String = ""
    End Class

    Public Class ChartSeriesItem
        Public Property Name As String = ""
        Public Property YValue As Double
        Public ReadOnly Property ActiveRegion As New ActiveRegion()
        Public ReadOnly Property Appearance As New StyleSeriesItem()
    End Class

    Public Class ChartSeries
        Public Property Name As String = ""
        Public Property Type As ChartSeriesType
        Public Property DefaultLabelValue As String = ""
        Public ReadOnly Property Appearance As New StyleSeries()
        Public ReadOnly Property Items As New List(Of ChartSeriesItem)

        Public Sub AddItem(item As ChartSeriesItem)
            Items.Add(item)
        End Sub
    End Class

    Public Class ChartSeriesCollection
        Inherits List(Of ChartSeries)

        ''' <summary>Empties every series but keeps the series themselves.</summary>
        Public Sub ClearItems()
            For Each s As ChartSeries In Me
                s.Items.Clear()
            Next
        End Sub
    End Class

    Public Class Palette
        ''' <summary>
        ''' secondColors is dropped and only the main colors are kept, unlike Telerik's Palette,
        ''' which keeps both.
        ''' </summary>
        Public Sub New(name As String, mainColors As Color(), secondColors As Color())
            Me.Name = name
            Me.MainColors = mainColors
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property MainColors As Color()
    End Class

End Namespace

Namespace Telerik.Web.UI

    ''' <summary>A table: one row per item (per axis label for several series), one column per series.</summary>
    <ParseChildren(True), PersistChildren(False)>
    Public Class RadChart
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Table)
        End Sub

        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Series As New ChartSeriesCollection()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property ChartTitle As New ChartTitle()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property PlotArea As New ChartPlotArea()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Legend As New ChartLegend()
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property Appearance As New StyleChart()
        Public ReadOnly Property CustomPalettes As New List(Of Palette)
        Public Property SeriesPalette As String = ""
        Public Property AutoLayout As Boolean
        Public Property IntelligentLabelsEnabled As Boolean

        Private Function SeriesColor(index As Integer, item As ChartSeriesItem) As Color
            If item IsNot Nothing AndAlso Not item.Appearance.FillStyle.MainColor.IsEmpty Then Return item.Appearance.FillStyle.MainColor
            Dim palette As Palette = CustomPalettes.FirstOrDefault(Function(p) p.Name = SeriesPalette)
            If palette IsNot Nothing AndAlso index < palette.MainColors.Length Then Return palette.MainColors(index)
            Return Color.SteelBlue
        End Function

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            ' A table is drawn in place of Telerik's chart image, so Series.Type,
            ' ActiveRegion.Url, ShowLabels, series fills, borders and fonts take no part in the
            ' output.
            Dim shown As List(Of ChartSeries) = Series.Distinct().ToList()
            If ChartTitle.Appearance.Visible AndAlso ChartTitle.TextBlock.Text <> "" Then
                writer.RenderBeginTag(HtmlTextWriterTag.Caption)
                writer.WriteEncodedText(ChartTitle.TextBlock.Text)
                writer.RenderEndTag()
            End If
            Dim rows As Integer = If(shown.Count = 0, 0, shown.Max(Function(s) s.Items.Count))
            If rows = 0 Then
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.WriteEncodedText(PlotArea.EmptySeriesMessage.TextBlock.Text)
                writer.RenderEndTag()
                writer.RenderEndTag()
                Return
            End If
            ' Bars are 100 px for the largest value, with at least 1 as the scale: values 2 and 4
            ' give 50 px and 100 px, and a lone 0.5 gives 50 px.
            Dim max As Double = Math.Max(1, shown.SelectMany(Function(s) s.Items).Max(Function(i) i.YValue))
            Dim oneSeries As Boolean = shown.Count = 1
            If Not oneSeries AndAlso Legend.Visible Then
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                writer.RenderEndTag()
                For Each s As ChartSeries In shown
                    writer.RenderBeginTag(HtmlTextWriterTag.Th)
                    writer.WriteEncodedText(s.Name)
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            End If
            For r As Integer = 0 To rows - 1
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.WriteEncodedText(If(oneSeries, shown(0).Items(r).Name, PlotArea.XAxis.LabelText(r)))
                writer.RenderEndTag()
                For c As Integer = 0 To shown.Count - 1
                    Dim item As ChartSeriesItem = If(r < shown(c).Items.Count, shown(c).Items(r), Nothing)
                    writer.RenderBeginTag(HtmlTextWriterTag.Td)
                    If item IsNot Nothing Then
                        If item.ActiveRegion.Tooltip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, System.Web.HttpUtility.HtmlDecode(item.ActiveRegion.Tooltip.Replace("<br>", " ")))
                        writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "inline-block")
                        writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "10px")
                        writer.AddStyleAttribute(HtmlTextWriterStyle.Width, CInt(100 * item.YValue / max) & "px")
                        ' With one series each row takes its own palette color; with several, each
                        ' series column does.
                        writer.AddStyleAttribute(HtmlTextWriterStyle.BackgroundColor, ColorTranslator.ToHtml(SeriesColor(If(oneSeries, r, c), item)))
                        writer.RenderBeginTag(HtmlTextWriterTag.Span)
                        writer.RenderEndTag()
                        Dim value As String = Math.Round(item.YValue, 1).ToString(CultureInfo.CurrentCulture)
                        ' DefaultLabelValue is not applied as a label template as in Telerik's
                        ' RadChart; it only decides whether a % sign follows the value rounded to
                        ' one decimal, so 12.345 shows as 12.3% in a culture with a decimal point.
                        writer.WriteEncodedText(" " & If(shown(c).DefaultLabelValue.Contains("%"), value & "%", value))
                    End If
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            Next
        End Sub
    End Class

End Namespace
