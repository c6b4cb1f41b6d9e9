' Stand-in for the .NET Framework chart control (System.Windows.Forms.DataVisualization), which
' Mono does not implement (its Chart throws NotImplementedException from BeginInit). Only the
' types and members RalmeLix uses are here; the collections keep what the program puts in them,
' and a chart draws its series as plain columns on two axis lines under its first title.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartDashStyle
        NotSet = 0
        Dot = 4
    End Enum

    <Flags>
    Public Enum LabelAutoFitStyles
        None = 0
        DecreaseFont = 2
    End Enum

    Public Enum Docking
        Top = 0
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ''' <summary>Items by index or by name, as the framework's chart collections.</summary>
    Public Class NamedCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Default Public Overloads ReadOnly Property Item(Name As String) As T
            Get
                For Each E In Me
                    If E.Name = Name Then Return E
                Next
                Throw New ArgumentException("No chart element named '" & Name & "'.")
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)
        Public ReadOnly Property Series As New NamedCollection(Of Series)
        Public ReadOnly Property Legends As New NamedCollection(Of Legend)
        Public ReadOnly Property Titles As New NamedCollection(Of Title)

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
            Invalidate()
        End Sub

        ''' <summary>Writes the chart, as it is drawn on screen, to the stream.</summary>
        Public Sub SaveImage(Stream As IO.Stream, Format As Imaging.ImageFormat)
            Using B As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                Using G As Graphics = Graphics.FromImage(B)
                    Draw(G)
                End Using
                B.Save(Stream, Format)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics)
        End Sub

        ' Title centred on top, then per X label one column of each series side by side, the values above
        ' them when the series asks for it, the X labels under the X axis line, and a legend line of
        ' series names when the chart has a legend. Points are stood up on the largest value.
        Private Sub Draw(G As Graphics)
            G.Clear(BackColor)
            Dim Top As Single = 5
            If Titles.Count > 0 AndAlso Titles(0).Text <> "" Then
                Dim TF As Font = If(Titles(0).Font, Font)
                Using B As New SolidBrush(Titles(0).ForeColor)
                    G.DrawString(Titles(0).Text, TF, B, Math.Max(5, (Width - G.MeasureString(Titles(0).Text, TF).Width) / 2), Top)
                End Using
                Top += TF.GetHeight(G) + 5
            End If
            If Legends.Count > 0 Then
                Dim LX As Single = 5
                For SI = 0 To Series.Count - 1
                    Using B As New SolidBrush(SeriesColor(SI))
                        G.FillRectangle(B, LX, Top + 3, 10, 10)
                    End Using
                    G.DrawString(Series(SI).Name, Font, Brushes.Black, LX + 12, Top)
                    LX += 20 + G.MeasureString(Series(SI).Name, Font).Width
                Next
                Top += Font.GetHeight(G) + 5
            End If
            Dim Labels As New List(Of String)
            Dim Max As Double = 0
            For Each S In Series
                For Each P In S.Points
                    If Not Labels.Contains(P.AxisLabel) Then Labels.Add(P.AxisLabel)
                    Max = Math.Max(Max, P.YValues(0))
                Next
            Next
            Dim Left As Single = 10, Right As Single = Width - 10
            Dim Bottom As Single = Height - Font.GetHeight(G) - 10
            G.DrawLine(Pens.Black, Left, Top, Left, Bottom)
            G.DrawLine(Pens.Black, Left, Bottom, Right, Bottom)
            If Labels.Count = 0 Then Exit Sub
            Dim SlotW As Single = (Right - Left) / Labels.Count
            Dim BarW As Single = Math.Max(2, SlotW * 0.7F / Series.Count)
            For L = 0 To Labels.Count - 1
                G.DrawString(Labels(L), Font, Brushes.Black, Left + L * SlotW, Bottom + 2)
            Next
            Dim ValueTop As Single = Top + Font.GetHeight(G) + 5
            For SI = 0 To Series.Count - 1
                Dim S As Series = Series(SI)
                Using B As New SolidBrush(SeriesColor(SI)), LB As New SolidBrush(If(S.LabelForeColor.IsEmpty, Color.Black, S.LabelForeColor))
                    For Each P In S.Points
                        Dim H As Single = If(Max > 0, CSng((Bottom - ValueTop) * Math.Max(0, P.YValues(0)) / Max), 0)
                        Dim X As Single = Left + Labels.IndexOf(P.AxisLabel) * SlotW + SlotW * 0.15F + SI * BarW
                        G.FillRectangle(B, X, Bottom - H, BarW, H)
                        G.DrawRectangle(Pens.DimGray, X, Bottom - H, BarW, H)
                        If S.IsValueShownAsLabel Then
                            Dim VF As Font = If(S.Font, Font)
                            G.DrawString(P.YValues(0).ToString("#,##0.##"), VF, LB, X, Bottom - H - VF.GetHeight(G))
                        End If
                    Next
                End Using
            Next
        End Sub

        Private Function SeriesColor(Index As Integer) As Color
            If Not Series(Index).Color.IsEmpty Then Return Series(Index).Color
            Return If(Index Mod 2 = 0, Color.SteelBlue, Color.IndianRed)
        End Function
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public Sub New()
        End Sub
        Public Sub New(Name As String)
            Me.Name = Name
        End Sub
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public Property ShadowColor As Color
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property WallWidth As Integer = 7
    End Class

    Public Class Axis
        Public Property LabelAutoFitMinFontSize As Integer = 6
        Public Property Interval As Double
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LabelAutoFitStyle As LabelAutoFitStyles
        Public ReadOnly Property MinorTickMark As New TickMark
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property StripLines As New Collection(Of StripLine)
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean
    End Class

    Public Class LabelStyle
        Public Property IsStaggered As Boolean
    End Class

    Public Class StripLine
        Public Property BackColor As Color
        Public Property StripWidth As Double
        Public Property Interval As Double
        Public Property IntervalOffset As Double
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property AutoFitMinFontSize As Integer = 7
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Sub New()
        End Sub
        Public Sub New(Text As String, Docking As Docking)
            Me.Text = Text
            Me.Docking = Docking
        End Sub
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
        Public Property ShadowColor As Color
        Public Property Docking As Docking
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Sub New()
        End Sub
        Public Sub New(Name As String)
            Me.Name = Name
        End Sub
        Public ReadOnly Property Points As New DataPointCollection
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property Color As Color
        Public Property Font As Font
        Public Property BorderDashStyle As ChartDashStyle
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelBorderColor As Color
        Public Property LabelBorderWidth As Integer = 1
        Public Property LabelForeColor As Color
        Public Property MarkerBorderColor As Color
        Public Property ShadowColor As Color
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValues As Double() = {0}
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        ''' <summary>Adds a point labelled X with value Y; returns its index.</summary>
        Public Function AddXY(X As Object, Y As Object) As Integer
            Add(New DataPoint With {.AxisLabel = If(X, "").ToString, .YValues = {Convert.ToDouble(Y)}})
            Return Count - 1
        End Function
    End Class
End Namespace
