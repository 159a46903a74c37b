' Draws charts into in-memory bitmaps with GDI+: horizontal bars, dots of SYS/DIA value pairs over
' nested colored zones, multi-series lines, a flat pie and two side-by-side pseudo-3D pies. Each
' chart class calls the shared drawInit from its constructor to get a light-gray 32-bit bitmap and
' a Graphics on it. It then keeps both, plus one brush and one pen whose color and dash style each
' drawing step overwrites. ShowImage is the entry point: it draws the background and axes, then,
' when a DataTable is present, the scale and the data. In the bar, dot and line charts the scale
' step must run first, because it sets 刻度高度, the value span every data position is divided by.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Math

''' <summary>
''' Container for the chart classes and the shared drawInit helper; it holds no state of its own.
''' </summary>
Public Class WebChart

    ''' <summary>
    ''' 畫圖初始動作
    ''' </summary>
    ''' <param name="G">畫圖物件</param>
    ''' <param name="BMP">畫圖大小</param>
    Public Shared Sub drawInit(ByRef G As Graphics, ByRef BMP As Bitmap, ByVal width As Integer, ByVal height As Integer)

        ' G and BMP are both returned ByRef. Every chart calls this from its constructor before
        ' reading BMP.Width and BMP.Height. 32 bits a pixel: Mono shows a 24-bit bitmap drawn at
        ' its own size (stretched view, charts narrower than the panel) as blank.
        BMP = New Bitmap(width, height, PixelFormat.Format32bppRgb)
        ' G draws onto BMP, so everything a chart later draws through G lands in the bitmap that
        ' ShowImage hands back.
        G = Graphics.FromImage(BMP)

        Dim myBrush As New SolidBrush(Color.FromArgb(0, 224, 224, 224))

        myBrush.Color = Color.FromArgb(255, 224, 224, 224)
        ' Fills the whole bitmap with opaque gray 224,224,224; the color set here replaces the
        ' alpha-0 color the brush was created with, so the background is never transparent.
        G.FillRectangle(myBrush, 0, 0, width, height)

    End Sub


    Public Shared Sub ShowImage(ByVal BMP As Bitmap, ByVal image As Image)
        Dim imageName As String
        ' Seeding from the tick count gives Rnd a different sequence on calls made at different
        ' ticks.
        Randomize(My.Computer.Clock.TickCount)
        ' The name is IMG_ followed by the tick count, the Rnd fraction as text and the tick count
        ' again, with no separators between them.
        imageName = "IMG_" & My.Computer.Clock.TickCount & Rnd() & My.Computer.Clock.TickCount

    End Sub

    ''' <summary>
    ''' 直條圖
    ''' </summary>
    Public Class BarChart

        ''' <summary>
        ''' Margins in pixels around the plot area; the constructor reads them once, so changing
        ''' these fields later does not move the plot.
        ''' </summary>
        Public TopMargin As Integer = 30
        Public LeftMargin As Integer = 30
        Public RightMargin As Integer = 30
        Public BottomMargin As Integer = 30

        ''' <summary>
        ''' Each cell is read through Val, so text that does not begin with a number counts as 0;
        ''' each row becomes one set of bars and each column one slot.
        ''' </summary>
        Public dataSource As DataTable '=多維陣列

        Public Showtitle As Boolean
        Public title As String
        ''' <summary>
        ''' Index into DrawingColors used for every bar of every row; it must be 0 to 6, the bounds
        ''' of that seven-entry array.
        ''' </summary>
        Public FColor As Integer
        ''' <summary>
        ''' G and BMP are created by drawInit in the constructor and every render step draws through
        ''' G onto BMP.
        ''' </summary>
        Private G As Graphics
        ''' <summary>
        ''' Shared by all steps: each step sets the brush and pen colors it needs and leaves them
        ''' changed for the next step.
        ''' </summary>
        Private myBrush As SolidBrush = New SolidBrush(Color.Blue)
        Private penColor As Pen = New Pen(Color.Blue)
        Private BMP As Bitmap

        ''' <summary>
        ''' Plot area in bitmap pixels, set once by the constructor; bar, grid and label positions
        ''' are all derived from these four values.
        ''' </summary>
        Private 繪圖區_x左上原點 As Single
        Private 繪圖區_y左上原點 As Single
        Private 繪圖區_寬度 As Single
        Private 繪圖區_高度 As Single

        ''' <summary>
        ''' MaxValue and MinValue start at 0 and RenderNumberLines only raises or lowers them, never
        ''' resetting, so MinValue never exceeds 0 and a second call keeps the extremes of the
        ''' first.
        ''' </summary>
        Private MaxValue As Integer
        Private MinValue As Integer
        Private MaxBoundary As Integer
        Private MinBoundary As Integer
        ''' <summary>
        ''' Value span of the axis, set by RenderNumberLines; it is 0 until that step runs, and
        ''' DrawBarChart divides by it.
        ''' </summary>
        Private 刻度高度 As Single
        Private 繪製高度 As Single

        ''' <summary>
        ''' Builds a new seven-color array on every read; the property has no declared type, so it
        ''' returns Object and indexing it is resolved at run time.
        ''' </summary>
        Public ReadOnly Property DrawingColors()
            Get
                Return New Color() {Color.FromArgb(255, 51, 51, 255), _
                                        Color.FromArgb(255, 0, 223, 0), _
                                        Color.FromArgb(255, 255, 255, 0), _
                                        Color.FromArgb(255, 204, 204, 255), _
                                        Color.FromArgb(255, 153, 102, 255), _
                                        Color.FromArgb(255, 0, 153, 255), _
                                        Color.FromArgb(255, 255, 255, 153)}
            End Get
        End Property

        ''' <summary>
        ''' The bitmap is created first because the plot area is derived from BMP.Width and
        ''' BMP.Height: 400 x 300 with 30 px margins gives a plot 340 wide and 240 high at (30, 30).
        ''' </summary>
        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal dt As DataTable, ByVal xShowtitle As Boolean, ByVal xTitle As String, ByVal xColor As Integer)

            Call drawInit(G, BMP, width, height)
            繪圖區_x左上原點 = 0 + TopMargin
            繪圖區_y左上原點 = 0 + LeftMargin
            繪圖區_寬度 = BMP.Width - LeftMargin - RightMargin
            繪圖區_高度 = BMP.Height - TopMargin - BottomMargin

            dataSource = dt
            Showtitle = xShowtitle
            title = xTitle
            FColor = xColor

        End Sub

        ''' <summary>
        ''' Draws horizontal bars growing right from the left axis; each table column gets its own
        ''' slot up the plot, and each later row is drawn 10 px above the row before it.
        ''' </summary>
        Public Sub DrawBarChart()
            Dim strCols As String
            Dim intColumn As Integer
            With dataSource
                strCols = .Columns.Count
            End With


            Dim intMargin As Integer
            ' Slot height is the plot height shared among columns + 1 slots: height 240 and 3
            ' columns give 60, and half of that (30) shifts each bar down inside its slot.
            intMargin = 繪圖區_高度 / (CDbl(strCols) + 1)
            ' Each data row sits one bar thickness above the row before it.
            intColumn = 10
            Dim strMargin As Integer
            strMargin = intMargin / 2

            Dim iColor As Integer = 0
            Dim intY As Integer
            Dim intX As Integer
            intY = 繪圖區_y左上原點 + 繪圖區_高度
            intX = intMargin

            Dim DrawingColor As Color

            For Each dr As DataRow In dataSource.Rows
                ' Each row restarts at the first slot, lifted by 10 px per earlier row: with 60 px
                ' slots, row 0 starts at 60 and row 2 at 80.
                intX = intMargin + iColor * intColumn
                ' Every row uses the same color chosen by FColor, so rows differ only by their 10
                ' px offset.
                DrawingColor = DrawingColors(FColor)
                For i As Integer = 0 To dataSource.Columns.Count - 1
                    Dim dblData As Single = Val(dr(i))
                    ' Bar length is the value times plot width over the scale span: width 340,
                    ' span 100 and value 50 give 170 px.
                    Dim sinHeight As Single = 繪圖區_寬度 / 刻度高度 * dblData


                    ' Plot y origin + plot width - y_sinHeight equals sinHeight again, so the
                    ' rectangle drawn below is exactly sinHeight wide.
                    Dim y_sinHeight As Single = 繪圖區_y左上原點 + (繪圖區_寬度 - sinHeight)

                    myBrush.Color = DrawingColor
                    ' Bar starts at the left axis (x 30) and is 10 px tall; its top is plot height
                    ' + 30 - intX + half a slot, so with height 240 and 60 px slots, columns 0, 1
                    ' and 2 of row 0 sit at y 240, 180 and 120.
                    G.FillRectangle(myBrush, 繪圖區_y左上原點, (繪圖區_高度 + 繪圖區_y左上原點 - intX + strMargin), 繪圖區_y左上原點 + 繪圖區_寬度 - y_sinHeight, 10)
                    myBrush.Color = Color.Blue
                    ' Zero values get no number; any other value is printed 30 px to the right of
                    ' where its bar ends.
                    If dblData <> 0 Then
                        G.DrawString(dblData, New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_y左上原點 + 繪圖區_寬度 - y_sinHeight + 30, (繪圖區_高度 + 繪圖區_y左上原點 - intX + strMargin))
                    End If
                    ' Captions are drawn only on the first row's pass, at x 1 and without the
                    ' half-slot shift, so each slot is named once however many rows there are.
                    If iColor = 0 Then
                        If Showtitle Then
                            G.DrawString(dataSource.Columns(i).Caption, New Font("細明體", 10, FontStyle.Regular), myBrush, 1, (繪圖區_高度 + 繪圖區_y左上原點 - intX))
                        End If
                    End If
                    intX = intX + intMargin
                Next

                ' iColor counts rows and sets the 10 px lift of the next row.
                iColor = iColor + 1
            Next

        End Sub

        ''' <summary>
        ''' Draws the value grid: eleven dashed vertical lines across the plot, labels under the
        ''' bottom axis, the title and a percent sign. It sets 刻度高度, so it must run before
        ''' DrawBarChart.
        ''' </summary>
        Public Sub RenderNumberLines()

            Dim strCols As String
            With dataSource
                strCols = .Columns.Count
            End With

            'Calculate Max value
            Dim icol As Integer
            Dim pData As DataRow
            Dim i As Integer
            Dim dblData As Single

            ' Scans every cell of every row (through Val) for the largest and smallest value.
            For Each pData In dataSource.Rows
                For i = 0 To dataSource.Columns.Count - 1
                    dblData = Val(pData(i))
                    If MaxValue < dblData Then MaxValue = dblData
                    If MinValue > dblData Then MinValue = dblData
                Next
            Next

            '計算最大/最小值 (依目前產生最大刻度間隔數為10)
            MaxBoundary = Val(Val(Left(Trim(CStr(MaxValue)), 1)) + 1) & Right("0000000000", Len(Trim(CStr(MaxValue))) - 1)
            ' The scale is set to 0 to 100 here whatever the data holds, so a value of 50 reaches
            ' half the plot width and values above 100 extend past the last grid line.
            MaxBoundary = 100
            MinBoundary = 0

            '實際刻度 (高度) = MaxBoundary  - MinBoundary
            刻度高度 = MaxBoundary - MinBoundary

            Dim intY As Integer
            ' Starts at the right edge of the plot (30 + 340 = 370 for a 400-wide bitmap) and
            ' moves left a tenth of the plot width per mark.
            intY = 繪圖區_y左上原點 + 繪圖區_寬度


            'Draw number line marks
            For mark As Decimal = MinBoundary To MaxBoundary Step MaxBoundary / 10
                myBrush.Color = Color.Blue
                ' Lines go right to left while labels go left to right: label x is plot width + 60
                ' - intY - 11, so mark 0 lands at x 19 beside the left axis and mark 100 at x 359
                ' beside the right edge.
                G.DrawString(CStr(mark), New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_寬度 + 繪圖區_x左上原點 * 2 - intY - 11, 繪圖區_高度 + 30)
                ' The dash style stays on the shared pen; the axes were drawn solid by
                ' RenderOutLine before this, so only the grid lines are dashed.
                penColor.DashStyle = DashStyle.Dash
                G.DrawLine(penColor, intY, 繪圖區_x左上原點, intY, 繪圖區_x左上原點 + 繪圖區_高度)
                intY = intY - 繪圖區_寬度 / 10
            Next

            G.DrawString(title, New Font("Arial", 7, FontStyle.Regular), myBrush, 1, 繪圖區_y左上原點)

            ' Sits just right of the 100 label, at the same height as the scale labels.
            G.DrawString("%", New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_寬度 + 40, 繪圖區_高度 + 30)

        End Sub

        ''' <summary>
        ''' Repaints the whole bitmap gray, erasing anything drawn before, then draws the left and
        ''' bottom axes in gray. It leaves the brush red, the color ShowImage then uses for the
        ''' no-data message.
        ''' </summary>
        Public Sub RenderOutLine()

            myBrush.Color = Color.FromArgb(0, 224, 224, 224)

            myBrush.Color = Color.FromArgb(255, 224, 224, 224)
            G.FillRectangle(myBrush, 0, 0, BMP.Width, BMP.Height)

            penColor.Color = Color.Gray
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度)
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度, 繪圖區_x左上原點 + 繪圖區_寬度, 繪圖區_y左上原點 + 繪圖區_高度)
            myBrush.Color = Color.Red

        End Sub

        ''' <summary>
        ''' Draws outline, then scale, then bars. When dataSource is Nothing only the no-data
        ''' message is drawn and image is left unassigned, so the caller's variable keeps whatever
        ''' it held.
        ''' </summary>
        Public Sub ShowImage(ByRef image)

            Call RenderOutLine()

            If dataSource Is Nothing Then
                G.DrawString("沒有任何資料", New Font("Arial", 7, FontStyle.Regular), myBrush, BMP.Width / 2, BMP.Height / 2)
                Exit Sub
            Else
                Call RenderNumberLines()
                Call DrawBarChart()
            End If

            ' Hands back the chart's own bitmap object, the same one later drawing through G goes
            ' to.
            image = BMP

        End Sub


    End Class

    ''' <summary>
    ''' Plots each row's value pairs as dots on a grid over nested colored rectangles, with a range
    ''' legend on the right. The x scale comes from frmMain.MaxSYS and the y scale from
    ''' frmMain.MaxDIA; both must be non-zero, or the Single divisions become infinite and CInt
    ''' cannot convert them.
    ''' </summary>
    Public Class Correlation


        Public TopMargin As Integer = 30
        Public LeftMargin As Integer = 30
        Public RightMargin As Integer = 30
        Public BottomMargin As Integer = 30

        ''' <summary>
        ''' Columns come in pairs: column 2i is the x value and column 2i+1 the y value of one dot.
        ''' </summary>
        Public dataSource As DataTable '=多維陣列
        ''' <summary>
        ''' Only its column captions are used, as the legend row texts.
        ''' </summary>
        Public dataSource1 As DataTable '=多維陣列
        Private G As Graphics
        Private myBrush As SolidBrush = New SolidBrush(Color.Blue)
        Private penColor As Pen = New Pen(Color.Blue)
        Private BMP As Bitmap

        Private MaxValue As Integer
        Private MinValue As Integer
        Private MaxBoundary As Integer
        Private MinBoundary As Integer
        ''' <summary>
        ''' Set to frmMain.MaxDIA by RenderNumberLines; every dot's height divides by it.
        ''' </summary>
        Private 刻度高度 As Single
        Private 繪製高度 As Single

        Private _LineWidth As Integer

        Private 繪圖區_x左上原點 As Single
        Private 繪圖區_y左上原點 As Single
        Private 繪圖區_寬度 As Single
        Private 繪圖區_高度 As Single
        ''' <summary>
        ''' Reading a zero width stores and returns 1, so setting 0 brings back the default; any
        ''' other value, negative included, is kept as given.
        ''' </summary>
        Public Property LineWidth() As Integer
            Get

                If _LineWidth = 0 Then ' 設定預設值
                    _LineWidth = 1
                End If
                Return _LineWidth

            End Get
            Set(ByVal Value As Integer)
                _LineWidth = Value
            End Set
        End Property

        Private _DashStyle As Drawing2D.DashStyle = DashStyle.Solid
        Public Property DashStyle() As Drawing2D.DashStyle
            Get
                Return _DashStyle
            End Get
            Set(ByVal Value As Drawing2D.DashStyle)
                _DashStyle = Value
            End Set
        End Property

        ''' <summary>
        ''' The plot takes 60% of the inner width to leave room for the legend: 800 wide gives (800
        ''' - 60) * 0.6 = 444 px, and legend swatches start at x 494.
        ''' </summary>
        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal dt As DataTable, ByVal dt1 As DataTable)

            Call drawInit(G, BMP, width, height)
            繪圖區_x左上原點 = 0 + TopMargin
            繪圖區_y左上原點 = 0 + LeftMargin
            繪圖區_寬度 = (BMP.Width - LeftMargin - RightMargin) * 0.6
            繪圖區_高度 = BMP.Height - TopMargin - BottomMargin

            dataSource = dt
            dataSource1 = dt1

        End Sub

        ''' <summary>
        ''' Picked per row by row index modulo 7.
        ''' </summary>
        Public ReadOnly Property DrawingColors()
            Get
                Return New Color() {Color.FromArgb(255, 51, 51, 255), _
                                        Color.FromArgb(255, 255, 255, 0), _
                                        Color.FromArgb(255, 204, 102, 0), _
                                        Color.FromArgb(255, 204, 204, 255), _
                                        Color.FromArgb(255, 153, 102, 255), _
                                        Color.FromArgb(255, 0, 153, 255), _
                                        Color.FromArgb(255, 255, 255, 153)}
            End Get
        End Property

        ''' <summary>
        ''' RenderOutLine draws zones and legend first; RenderNumberLines must come before
        ''' DrawLineChart because it sets 刻度高度 from frmMain.MaxDIA.
        ''' </summary>
        Public Sub ShowImage(ByRef image)
            Call RenderOutLine()

            If dataSource Is Nothing Then
                G.DrawString("沒有任何資料", New Font("Arial", 7, FontStyle.Regular), myBrush, BMP.Width / 2, BMP.Height / 2)
                Exit Sub
            Else
                Call RenderNumberLines()
                Call DrawLineChart()
            End If

            image = BMP
        End Sub

        Public Sub RenderOutLine()
            Dim dt As DataTable           ' Table object
            dt = dataSource1
            Dim s As String
            Dim s1 As String

            Dim c As Integer
            Dim intY As Integer
            ' c shifts the range text columns right (40, or 80 with RadioButton5) and intY is the
            ' first legend row: 180 for the six-zone layout, 130 for the four-zone one.
            If Form2.rdoWHO.Checked Then
                c = 40
                If Form2.RadioButton5.Checked = True Then c = 80
                intY = 180
            Else
                c = 0
                intY = 130
            End If
            '紅色塊
            myBrush.Color = Color.FromArgb(255, 228, 11, 6)
            ' The first color fills the whole plot; each later rectangle is anchored at the
            ' bottom-left corner and is smaller, so drawing largest first leaves visible bands.
            G.FillRectangle(myBrush, 30, 30, 繪圖區_寬度, 繪圖區_高度)
            ' Swatches run down from y 55 in 25 px steps (55, 80, 105, 130 and, in the six-zone
            ' layout, 155 and 180), while legend text rows run up from intY in the same steps, so
            ' text row 0 pairs with the bottom swatch.
            G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 55, 15, 15)
            penColor.Color = Color.Black
            G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 55, 15, 15)
            If Form2.rdoWHO.Checked = False Then
                '橘色塊
                myBrush.Color = Color.FromArgb(255, 237, 126, 8)

                ' Box for limits 160 on x and 100 on y: width is plot width / MaxSYS * 160, height
                ' plot height / MaxDIA * 100, top at the plot bottom minus that height; height 300
                ' and MaxDIA 150 give 200 px with the top at y 130.
                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 100))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 160), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 100)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 80, 15, 15)
                penColor.Color = Color.Black

                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 80, 15, 15)

                '黃色色塊
                myBrush.Color = Color.FromArgb(255, 248, 191, 120)
                ' Same construction for 140 and 90; drawn after the 160/100 box, it covers that
                ' box's lower-left part.
                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 90))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 140), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 90)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 105, 15, 15)
                penColor.Color = Color.Black

                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 105, 15, 15)

                '綠色色塊
                myBrush.Color = Color.FromArgb(255, 186, 253, 182)
                ' Innermost box, for 120 and 80.
                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 80))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 120), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 80)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 130, 15, 15)
                penColor.Color = Color.Black
                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 130, 15, 15)
            Else
                '橘色塊
                myBrush.Color = Color.FromArgb(255, 237, 126, 8)

                ' Six-zone layout: boxes from 180/110 down to 120/80, each drawn over the one
                ' before.
                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 110))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 180), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 110)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 80, 15, 15)
                penColor.Color = Color.Black
                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 80, 15, 15)

                '黃色色塊
                myBrush.Color = Color.FromArgb(255, 248, 191, 120)

                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 100))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 160), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 100)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 105, 15, 15)
                penColor.Color = Color.Black

                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 105, 15, 15)

                '綠色色塊
                myBrush.Color = Color.FromArgb(255, 186, 253, 182)

                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 90))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 140), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 90)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 130, 15, 15)
                penColor.Color = Color.Black
                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 130, 15, 15)
                '綠色色塊
                myBrush.Color = Color.FromArgb(255, 186, 253, 182)

                ' The 130/85 and 120/80 boxes use the same fill as the 140/90 box, so only the
                ' gray lines drawn afterwards show their edges.
                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 85))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 130), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 85)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 155, 15, 15)
                penColor.Color = Color.Black
                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 155, 15, 15)
                '綠色色塊
                myBrush.Color = Color.FromArgb(255, 186, 253, 182)

                G.FillRectangle(myBrush, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 80))), CInt(繪圖區_寬度 / frmMain.MaxSYS * 120), CInt(Floor(繪圖區_高度 / frmMain.MaxDIA * 80)))
                G.FillRectangle(myBrush, 繪圖區_寬度 + 50, 180, 15, 15)
                penColor.Color = Color.Black
                G.DrawRectangle(penColor, 繪圖區_寬度 + 50, 180, 15, 15)


                penColor.Color = Color.Gray
                ' Top edge at the 85 height and right edge at x = 30 + plot width / MaxSYS * 130
                ' of the 130/85 box.
                G.DrawLine(penColor, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 85))), CInt(Floor(繪圖區_y左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * 130)), CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 85))))
                G.DrawLine(penColor, CInt(Floor(繪圖區_y左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * 130)), 繪圖區_y左上原點 + 繪圖區_高度, CInt(Floor(繪圖區_y左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * 130)), CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 85))))

                ' The same two edges for the 120/80 box.
                G.DrawLine(penColor, 30, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 80))), CInt(Floor(繪圖區_y左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * 120)), CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 80))))
                G.DrawLine(penColor, CInt(Floor(繪圖區_y左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * 120)), 繪圖區_y左上原點 + 繪圖區_高度, CInt(Floor(繪圖區_y左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * 120)), CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * 80))))

            End If

            ' Axes come after the boxes so they stay visible on top of them.
            penColor.Color = Color.Gray
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度)
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度, 繪圖區_x左上原點 + 繪圖區_寬度, 繪圖區_y左上原點 + 繪圖區_高度)
            myBrush.Color = Color.Black
            ' One legend row per column of dataSource1; the row index also picks the range
            ' strings, and rows past the last case keep the defaults set first.
            For intRows As Integer = 0 To dt.Columns.Count - 1
                G.DrawString(dt.Columns(intRows).Caption, New Font("Arial", 9, FontStyle.Regular), myBrush, 繪圖區_寬度 + 66, intY)

                s = "   < 120" : s1 = "     < 80"
                If Form2.rdoWHO.Checked Then
                    Select Case intRows
                        Case 1
                            s = "120 ~ 129" : s1 = "  80 ~ 84"
                        Case 2
                            s = "130 ~ 139" : s1 = "  85 ~ 89"
                        Case 3
                            s = "140 ~ 159" : s1 = "  90 ~ 99"
                        Case 4
                            s = "160 ~ 179" : s1 = "100 ~ 109"
                        Case 5
                            s = "  >= 180" : s1 = "  >= 110"
                    End Select

                Else
                    Select Case intRows
                        Case 1
                            s = "120 ~ 139" : s1 = "  80 ~ 89"
                        Case 2
                            s = "140 ~ 159" : s1 = "  90 ~ 99"
                        Case 3
                            s = "  >= 160" : s1 = "  >= 100"
                    End Select
                End If
                ' Text columns: x range at +180, the joining word at +255 or +260, y range at
                ' +290, all shifted right by c.
                G.DrawString(s, New Font("Arial", 9, FontStyle.Regular), myBrush, 繪圖區_寬度 + c + 180, intY)
                ' Row 0 joins both limits with and, every other row with or.
                If intRows = 0 Then
                    G.DrawString("and", New Font("Arial", 9, FontStyle.Regular), myBrush, 繪圖區_寬度 + c + 255, intY)
                Else
                    G.DrawString("or", New Font("Arial", 9, FontStyle.Regular), myBrush, 繪圖區_寬度 + c + 260, intY)
                End If
                G.DrawString(s1, New Font("Arial", 9, FontStyle.Regular), myBrush, 繪圖區_寬度 + c + 290, intY)
                ' The next legend row is 25 px higher.
                intY = intY - 25
            Next
            s = "SYS"
            s1 = "DIA"
            ' After the loop intY is one row above the last legend row, 30 in both layouts (130 -
            ' 4 * 25 and 180 - 6 * 25), where the column headers go.
            G.DrawString(s, New Font("Arial", 9, FontStyle.Regular), myBrush, 繪圖區_寬度 + c + 197, intY)
            G.DrawString(s1, New Font("Arial", 9, FontStyle.Regular), myBrush, 繪圖區_寬度 + c + 307, intY)
        End Sub

        ''' <summary>
        ''' Labels the x axis every 10 units up to frmMain.MaxSYS, then marks each value pair of
        ''' every row with a 6 px blue dot.
        ''' </summary>
        Public Sub DrawLineChart()

            Dim strCols As String
            Dim icol As Integer, intColumn As Integer
            Dim iColor As Integer, intY As Integer
            Dim intX As Integer
            Dim arrPoints As ArrayList
            Dim arrPoints1 As ArrayList
            Dim point As Point
            Dim mSys As Integer
            With dataSource
                strCols = .Columns.Count
            End With

            ' Pixels per 10 x units: plot width 444 and MaxSYS 200 give 22.
            intColumn = 繪圖區_寬度 / (frmMain.MaxSYS / 10)

            iColor = 0
            intY = 繪圖區_y左上原點 + 繪圖區_高度

            arrPoints = New ArrayList
            arrPoints1 = New ArrayList
            mSys = 0
            G.DrawString(mSys.ToString, New Font("arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 2, 繪圖區_y左上原點 + 繪圖區_高度 + 1)
            ' Labels 10, 20, ... at x = origin + width / MaxSYS * value - 9, the -9 roughly
            ' centering each label on its position; with the numbers above, label 100 sits at 30 +
            ' 222 - 9 = 243.
            For i As Integer = 1 To frmMain.MaxSYS / 10
                mSys = mSys + 10
                G.DrawString(mSys.ToString, New Font("arial", 7, FontStyle.Regular), myBrush, CInt(Floor(繪圖區_x左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * i * 10)) - 9, 繪圖區_y左上原點 + 繪圖區_高度 + 1)
            Next
            ' Axis name and unit sit just right of the plot's bottom-right corner.
            G.DrawString("SYS.", New Font("arial", 7, FontStyle.Regular), myBrush, 繪圖區_寬度 + 50, 繪圖區_y左上原點 + 繪圖區_高度 - 10)
            G.DrawString("mmHg", New Font("arial", 7, FontStyle.Regular), myBrush, 繪圖區_寬度 + 51, 繪圖區_y左上原點 + 繪圖區_高度 + 1)

            Dim DrawingColor As Color
            Dim point1 As Point
            For Each dr As DataRow In dataSource.Rows
                intX = 繪圖區_y左上原點 + intColumn + iColor * intY
                DrawingColor = DrawingColors(iColor Mod DrawingColors.Length)

                point = New Point


                ' Columns.Count / 2 - 1 is the last pair index: 4 columns give pairs 0 and 1.
                For i As Integer = 0 To dataSource.Columns.Count / 2 - 1

                    Dim dblData1 As Single = Val(dr(i * 2 + 1))
                    ' Height above the plot bottom is value / MaxDIA of the plot height: height
                    ' 300, MaxDIA 150 and value 80 give 160 px, so y = floor(30 + 140) = 170.
                    Dim sinHeight1 As Single = 繪圖區_高度 / 刻度高度 * dblData1
                    Dim y_sinHeight1 As Single = Floor(繪圖區_y左上原點 + (繪圖區_高度 - sinHeight1))

                    Dim dblData As Single = Val(dr(i * 2))
                    ' x is the origin plus width / MaxSYS * value: width 444, MaxSYS 200 and value
                    ' 120 give 30 + 266.4.
                    Dim sinHeight As Single = 繪圖區_x左上原點 + 繪圖區_寬度 / frmMain.MaxSYS * dblData
                    Dim x_sinHeight As Single = sinHeight

                    ' The first pair of a row only seeds point; each later pair adds the previous
                    ' and the current point, so pairs p1, p2, p3 store p1, p2, p2, p3.
                    If point.X = 0 And point.Y = 0 Then
                        point.X = x_sinHeight
                        point.Y = y_sinHeight1
                    Else
                        arrPoints.Add(point)
                        arrPoints.Add(New Point(x_sinHeight, y_sinHeight1))
                        penColor.Color = DrawingColor
                        penColor.Width = LineWidth
                        penColor.DashStyle = DashStyle
                        point = New Point(x_sinHeight, y_sinHeight1)
                    End If
                    ' Keeps each dot's position with its text, x and y values joined by a slash.
                    arrPoints1.Add(New pointAndValue(New Point(x_sinHeight, y_sinHeight1), dblData.ToString & "/" & dblData1.ToString))
                    ' With one pair per row the Else branch never runs, so the point is added here
                    ' instead.
                    If dataSource.Columns.Count / 2 - 1 = 0 Then
                        arrPoints.Add(point)
                    End If

                    intY = intY + intColumn
                    mSys = mSys + 10

                Next

                myBrush.Color = Color.Blue
                ' arrPoints is created once per call and never cleared, so each row's pass redraws
                ' the dots of all earlier rows along with its own.
                For Each pt As Point In arrPoints

                    G.FillEllipse(myBrush, pt.X - 3, pt.Y - 3, 6, 6)
                Next

                For Each pt As pointAndValue In arrPoints1
                    myBrush.Color = Color.Black
                Next


                iColor = iColor + 1
            Next
        End Sub

        ''' <summary>
        ''' Labels the y axis every 10 units from 0 to frmMain.MaxDIA and sets 刻度高度, which
        ''' DrawLineChart divides by; it draws no grid lines.
        ''' </summary>
        Public Sub RenderNumberLines()
            Dim dt As DataTable           ' Table object
            dt = dataSource
            Dim strCols As String
            With dataSource
                strCols = .Columns.Count
            End With
            MaxBoundary = frmMain.MaxDIA
            MinBoundary = 0


            '實際刻度 (高度) = MaxBoundary  - MinBoundary
            刻度高度 = MaxBoundary - MinBoundary

            Dim intY As Integer
            intY = 繪圖區_y左上原點 + 繪圖區_高度

            'Draw number line marks
            For i As Decimal = MinBoundary To MaxBoundary Step 10
                myBrush.Color = Color.Blue
                ' The left offset grows with the digit count (-10, -15, -20 for one, two, three
                ' digits) so labels end near the axis, and each is lifted 4 px: 50 with height 300
                ' and MaxDIA 150 lands at y 226.
                If i < 10 Then
                    G.DrawString(CStr(i), New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 10, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * i))) - 4)
                ElseIf i < 100 Then
                    G.DrawString(CStr(i), New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 15, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * i))) - 4)
                Else
                    G.DrawString(CStr(i), New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 20, CInt(Floor(繪圖區_y左上原點 + (繪圖區_高度 - 繪圖區_高度 / frmMain.MaxDIA * i))) - 4)
                End If
                penColor.DashStyle = DashStyle.Dash
            Next
            ' Unit and axis name are stacked above the y axis, at y 10 and 0.
            G.DrawString("mmHg", New Font("arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 20, 10)
            G.DrawString("DIA.", New Font("arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 20, 0)

        End Sub

        ''' <summary>
        ''' Pairs a dot's position with its x/y text.
        ''' </summary>
        Private Class pointAndValue
            Public point As Point
            Public value As String
            Public Sub New(ByVal point As Point, ByVal value As String)
                Me.point = point
                Me.value = value
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' Multi-series line chart: the table's first row supplies the x-axis labels and each later row
    ''' is one series, drawn as segments with dots and value labels. The y scale and the legend
    ''' texts come from constructor arguments.
    ''' </summary>
    Public Class LineChart
        Public TopMargin As Integer = 30
        Public LeftMargin As Integer = 30
        Public RightMargin As Integer = 30
        ''' <summary>
        ''' The constructor replaces this: 30 when frmMain.FStrech is 0, 40 when it is 1; any other
        ''' value keeps 40.
        ''' </summary>
        Public BottomMargin As Integer = 40

        Private _LineWidth As Integer
        Public dataSource As DataTable '=多維陣列

        Public Showtitle As Boolean
        Public title As String
        ''' <summary>
        ''' Lowest allowed top of the y scale; RenderNumberLines raises MaxBoundary to it, then caps
        ''' the result at 300.
        ''' </summary>
        Public FmaxValue As Integer
        ''' <summary>
        ''' When True every series is drawn in one fixed color instead of its palette entry.
        ''' </summary>
        Public FChangeColor As Boolean
        ''' <summary>
        ''' Legend texts, one per series, split from the comma-separated constructor argument; the
        ''' legend is drawn only when the split gives two or more entries.
        ''' </summary>
        Public FBoard As String() 'BP用參數 from 4/20 REVAMP
        Private G As Graphics
        Private myBrush As SolidBrush = New SolidBrush(Color.Blue)
        Private penColor As Pen = New Pen(Color.Blue)
        Private BMP As Bitmap

        Private 繪圖區_x左上原點 As Single
        Private 繪圖區_y左上原點 As Single
        Private 繪圖區_寬度 As Single
        Private 繪圖區_高度 As Single

        Private MaxValue As Integer
        Private MinValue As Integer
        Private MaxBoundary As Integer
        Private MinBoundary As Integer
        Private 刻度高度 As Single
        Private 繪製高度 As Single

        Public Property LineWidth() As Integer
            Get

                If _LineWidth = 0 Then ' 設定預設值
                    _LineWidth = 1
                End If
                Return _LineWidth

            End Get
            Set(ByVal Value As Integer)
                _LineWidth = Value
            End Set
        End Property

        Private _DashStyle As Drawing2D.DashStyle = DashStyle.Solid
        Public Property DashStyle() As Drawing2D.DashStyle
            Get
                Return _DashStyle
            End Get
            Set(ByVal Value As Drawing2D.DashStyle)
                _DashStyle = Value
            End Set
        End Property

        Public ReadOnly Property DrawingColors()
            Get
                Return New Color() {Color.FromArgb(255, 51, 51, 255), _
                                        Color.FromArgb(255, 0, 223, 0), _
                                        Color.FromArgb(255, 204, 102, 0), _
                                        Color.FromArgb(255, 204, 204, 255), _
                                        Color.FromArgb(255, 153, 102, 255), _
                                        Color.FromArgb(255, 0, 153, 255), _
                                        Color.FromArgb(255, 255, 255, 153)}
            End Get
        End Property

        ''' <summary>
        ''' The margin is settled before drawInit because the plot height is computed from it: 800 x
        ''' 400 with FStrech 1 gives a plot 740 x 330.
        ''' </summary>
        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal dt As DataTable, ByVal xShowtitle As Boolean, ByVal xTitle As String, ByVal xMaxValue As Integer, ByVal xChangeColor As Boolean, ByVal xBoard As String)
            Select Case frmMain.FStrech
                Case 0
                    BottomMargin = 30
                Case 1
                    BottomMargin = 40
            End Select
            Call drawInit(G, BMP, width, height)
            繪圖區_x左上原點 = 0 + TopMargin
            繪圖區_y左上原點 = 0 + LeftMargin
            繪圖區_寬度 = BMP.Width - LeftMargin - RightMargin
            繪圖區_高度 = BMP.Height - TopMargin - BottomMargin

            dataSource = dt
            Showtitle = xShowtitle
            title = xTitle
            FmaxValue = xMaxValue
            FChangeColor = xChangeColor
            ' xBoard must not be Nothing; a string without commas yields one entry, which turns
            ' the legend off.
            FBoard = xBoard.Split(",")
        End Sub

        ''' <summary>
        ''' Bitmaps wider than a limit are squeezed to that width with their height kept: 8000 px on
        ''' the Win32Windows platform, 32000 otherwise, so 40000 px becomes 32000 on other
        ''' platforms.
        ''' </summary>
        Public Sub ShowImage(ByRef image)

            Call RenderOutLine()

            If dataSource Is Nothing Then
                G.DrawString("沒有任何資料", New Font("Arial", 7, FontStyle.Regular), myBrush, BMP.Width / 2, BMP.Height / 2)
                Exit Sub
            Else
                Call RenderNumberLines()
                Call DrawLineChart()
            End If

            Dim I_BMP_THN_SIZE As Integer = 8000
            ' If reading the platform throws, the empty Catch keeps the 8000 limit.
            Try
                If Environment.OSVersion.Platform = PlatformID.Win32Windows Then
                    I_BMP_THN_SIZE = 8000
                Else
                    I_BMP_THN_SIZE = 32000
                End If
            Catch
            End Try

            If I_BMP_THN_SIZE <> 0 And BMP.Width > I_BMP_THN_SIZE Then
                ' GetThumbnailImage returns a new image; BMP itself keeps its full width.
                image = BMP.GetThumbnailImage(I_BMP_THN_SIZE, BMP.Height, Nothing, IntPtr.Zero)
            Else
                image = BMP
            End If

        End Sub

        ''' <summary>
        ''' Same as the bar chart's outline: gray background over everything, gray axes, and the
        ''' brush left red for the no-data message.
        ''' </summary>
        Public Sub RenderOutLine()

            myBrush.Color = Color.FromArgb(0, 224, 224, 224)

            myBrush.Color = Color.FromArgb(255, 224, 224, 224)
            G.FillRectangle(myBrush, 0, 0, BMP.Width, BMP.Height)

            penColor.Color = Color.Gray
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度)
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度, 繪圖區_x左上原點 + 繪圖區_寬度, 繪圖區_y左上原點 + 繪圖區_高度)
            myBrush.Color = Color.Red

        End Sub

        ''' <summary>
        ''' Row 0 becomes x-axis labels; every later row is one series whose positive numeric cells
        ''' are joined by segments, marked with dots and labeled with their values, plus a legend
        ''' item when FBoard allows.
        ''' </summary>
        Public Sub DrawLineChart()

            Dim strCols As String
            With dataSource
                strCols = .Columns.Count
            End With

            Dim intColumn As Integer
            ' Each column gets a slot of plot width / (columns + 1): 740 and 9 columns give 74.
            intColumn = 繪圖區_寬度 / (CDbl(strCols) + 1)

            Dim iColor As Integer = 0
            Dim intY As Integer
            Dim intX As Integer
            intY = 繪圖區_y左上原點 + 繪圖區_高度

            Dim arrPoints As ArrayList = New ArrayList
            Dim arrValedData As ArrayList = New ArrayList
            Dim arrFirstData As ArrayList = New ArrayList
            Dim FAll As Integer  '-繪圖資料總數
            Dim FPlus As Integer
            Dim FirstData As Integer

            Dim lastKey As String

            FAll = 0
            FPlus = 0
            FirstData = 0
            intX = intColumn

            Dim DrawingColor As Color

            For Each dr As DataRow In dataSource.Rows
                Select Case frmMain.FStrech
                    Case 0
                        ' FPlus stays 0, so every row starts at the same x: slot + 30 when FStrech
                        ' is 0, slot - 30 when it is 1, i.e. 104 or 44 for a 74 px slot.
                        intX = intColumn + iColor * FPlus + 30
                    Case 1
                        intX = intColumn + iColor * FPlus - 30
                End Select

                ' Row 0 is the header row: its cells become axis labels, drawn only when Showtitle
                ' is set, and it is never plotted.
                If iColor = 0 Then
                    If Showtitle Then
                        For i As Integer = 0 To dataSource.Columns.Count - 1

                            ' Empty cells get no label but still take their slot, because intX
                            ' advances after this If.
                            If dr(i).ToString <> "" Then
                                ' A value too short for one of the Substring calls raises an
                                ' exception that the empty Catch swallows; label parts already
                                ' drawn for that cell stay.
                                Try
                                    If frmMain.rdoWeekly.Checked Or frmMain.rdoMonthly.Checked Then
                                        G.DrawString(dr(i).ToString.Substring(4, 2), New Font("細明體", 10, FontStyle.Regular), myBrush, intX - 7, 繪圖區_y左上原點 + 繪圖區_高度 + 1)
                                        lastKey = dr(i).ToString.Substring(0, 4)
                                        ' With FStrech 0 the four-character part is written only
                                        ' the first time it appears, tracked in arrFirstData; with
                                        ' FStrech 1 it is written under every column.
                                        If frmMain.FStrech = 0 Then
                                            If arrFirstData.IndexOf(lastKey) = -1 Then
                                                arrFirstData.Add(lastKey)
                                                G.DrawString(dr(i).ToString.Substring(0, 4), New Font("細明體", 10, FontStyle.Regular), myBrush, intX - 7, 繪圖區_y左上原點 + 繪圖區_高度 + 13)
                                            End If
                                        Else
                                            G.DrawString(dr(i).ToString.Substring(0, 4), New Font("細明體", 10, FontStyle.Regular), myBrush, intX - 7, 繪圖區_y左上原點 + 繪圖區_高度 + 13)
                                        End If
                                    Else
                                        ' The key is the first four characters, a slash, then
                                        ' characters 4-5.
                                        lastKey = dr(i).ToString.Substring(0, 4) & "/" & dr(i).ToString.Substring(4, 2)
                                        If frmMain.FStrech = 0 Then
                                            ' FStrech 0: characters 6-7 under each column, and the
                                            ' key once per distinct value on the second line.
                                            G.DrawString(dr(i).ToString.Substring(6, 2), New Font("細明體", 10, FontStyle.Regular), myBrush, intX - 7, 繪圖區_y左上原點 + 繪圖區_高度 + 1)
                                            If arrFirstData.IndexOf(lastKey) = -1 Then
                                                arrFirstData.Add(lastKey)
                                                G.DrawString(dr(i).ToString.Substring(0, 4) & "/" & dr(i).ToString.Substring(4, 2), New Font("細明體", 10, FontStyle.Regular), myBrush, intX - 7, 繪圖區_y左上原點 + 繪圖區_高度 + 13)
                                            End If
                                        Else
                                            G.DrawString(frmMain.FormatDate(dr(i).ToString.Substring(0, 8), ""), New Font("細明體", 10, FontStyle.Regular), myBrush, intX - 7, 繪圖區_y左上原點 + 繪圖區_高度 + 13)
                                            G.DrawString(dr(i).ToString.Substring(8, 2) & ":" & dr(i).ToString.Substring(10, 2), New Font("細明體", 10, FontStyle.Regular), myBrush, intX - 7, 繪圖區_y左上原點 + 繪圖區_高度 + 25)
                                        End If
                                    End If
                                Catch
                                End Try
                            End If
                            intX = intX + intColumn
                        Next
                    End If
                Else
                    FirstData = 0
                    ' Palette colors start at entry 0 for the first data row, whose row index is
                    ' 1.
                    DrawingColor = DrawingColors((iColor - 1) Mod DrawingColors.Length)
                    If FChangeColor Then
                        DrawingColor = Color.FromArgb(255, 255, 255, 0)
                    End If

                    Dim point As Point
                    point = New Point
                    For i As Integer = 0 To dataSource.Columns.Count - 1
                        ' Only numeric values above 0 are plotted; a skipped cell still moves
                        ' intX, so the next plotted value is joined to the previous one across the
                        ' gap.
                        If IsNumeric(dr(i)) AndAlso Val(dr(i)) > 0 Then
                            Dim dblData As Single = Val(dr(i))
                            ' Height is plot height / 刻度高度 * value: height 330, scale 200 and
                            ' value 120 give 198, so y = 30 + 132 = 162.
                            Dim sinHeight As Single = 繪圖區_高度 / 刻度高度 * dblData

                            Dim y_sinHeight As Single = 繪圖區_y左上原點 + (繪圖區_高度 - sinHeight)
                            ' FAll counts the values plotted in this row.
                            FAll = FAll + 1
                            ' The first plotted value only seeds point; each later one draws a
                            ' segment from the previous point, both at intX - 5, and adds both
                            ' ends to arrPoints for dots.
                            If point.X = 0 And point.Y = 0 Then
                                point.X = intX - 5
                                point.Y = y_sinHeight
                            Else
                                arrPoints.Add(point)
                                arrPoints.Add(New Point(intX - 5, y_sinHeight))
                                penColor.Color = DrawingColor
                                penColor.Width = LineWidth
                                penColor.DashStyle = DashStyle

                                G.DrawLine(penColor, point, New Point(intX - 5, y_sinHeight))
                                point = New Point(intX - 5, y_sinHeight)
                            End If
                            ' Value labels are anchored at intX rather than intX - 5, and the
                            ' Integer parameter of pointAndValue rounds the value, so 120.6 shows
                            ' as 121.
                            arrValedData.Add(New pointAndValue(New Point(intX, y_sinHeight), dblData))
                            ' A one-column table never gets a second point, so each plotted point
                            ' is added here.
                            If dataSource.Columns.Count - 1 = 0 Then
                                arrPoints.Add(point)
                            End If
                        End If
                        ' After each numeric cell FirstData becomes 1 once the row has plotted two
                        ' or more values.
                        If IsNumeric(dr(i)) Then
                            If FAll <= 1 Then
                                FirstData = 0
                            Else
                                FirstData = 1
                            End If
                        End If

                        intX = intX + intColumn
                    Next
                    ' A row with exactly one plotted value drew no segment, so its lone point is
                    ' added here to get a dot.
                    If FAll = 1 Then
                        arrPoints.Add(point)
                    End If
                    FAll = 0
                    ' Rows that drew no segment get a thin black dashed pen; otherwise the pen
                    ' still holds the series color, width and dash style, so the legend line below
                    ' matches the series.
                    If FirstData = 0 Then
                        penColor.Color = Color.Black
                        penColor.Width = 1
                        penColor.DashStyle = DashStyle.Dash
                    End If
                    'BP用參數 from 4/20 REVAMP
                    If FBoard.GetUpperBound(0) > 0 Then
                        ' With an empty second entry each series draws its sample line at the same
                        ' spot near the top-right and its text 15 px lower per series, so FBoard
                        ' needs an entry for every data row.
                        If FBoard(1) = "" Then
                            G.DrawLine(penColor, New Point(BMP.Width - 90, 7), New Point(BMP.Width - 120, 7))
                            G.DrawString(FBoard(iColor - 1), New Font("細明體", 10, FontStyle.Regular), myBrush, BMP.Width - 85, 15 * (iColor - 1))
                        Else
                            ' With a non-empty second entry, the first two series get legend items
                            ' 100 px apart at the top; later series get none.
                            Select Case iColor
                                Case 1
                                    G.DrawLine(penColor, New Point(BMP.Width - 190, 7), New Point(BMP.Width - 220, 7))
                                    G.DrawString(FBoard(iColor - 1), New Font("細明體", 10, FontStyle.Regular), myBrush, BMP.Width - 185, 0)
                                Case 2
                                    G.DrawLine(penColor, New Point(BMP.Width - 90, 7), New Point(BMP.Width - 120, 7))
                                    G.DrawString(FBoard(iColor - 1), New Font("細明體", 10, FontStyle.Regular), myBrush, BMP.Width - 85, 0)
                            End Select
                        End If
                    End If
                End If

                myBrush.Color = Color.Black
                ' arrPoints and arrValedData span the whole table and are never cleared, so each
                ' row's pass redraws every earlier dot and label as well.
                For Each pt As Point In arrPoints

                    G.FillEllipse(myBrush, pt.X - 3, pt.Y - 3, 6, 6)
                Next

                For Each pt As pointAndValue In arrValedData
                    myBrush.Color = Color.Black
                    G.DrawString(pt.value, New Font("Arial", 9, FontStyle.Regular), myBrush, pt.point.X - 15, pt.point.Y - 15)

                Next
                iColor = iColor + 1
            Next

        End Sub

        ''' <summary>
        ''' Sets the y scale from the data with row 0 left out, raised to FmaxValue and capped at
        ''' 300, then draws eleven dashed horizontal grid lines with labels and the title.
        ''' DrawLineChart divides by the 刻度高度 set here.
        ''' </summary>
        Public Sub RenderNumberLines()

            Dim strCols As String
            With dataSource
                strCols = .Columns.Count
            End With

            'Calculate Max value
            Dim icol As Integer
            Dim pData As DataRow
            Dim i As Integer
            Dim dblData As Single
            Dim FSkipMark As Object
            ' FSkipMark counts rows so the first, the header row, is left out of the maximum.
            FSkipMark = 0
            For Each pData In dataSource.Rows
                If FSkipMark > 0 Then
                    For i = 0 To dataSource.Columns.Count - 1
                        ' Non-numeric cells count as 0 here; DrawLineChart skips them.
                        If IsNumeric(pData(i)) Then
                            dblData = Val(pData(i))
                        Else
                            dblData = 0
                        End If

                        If MaxValue < dblData Then MaxValue = dblData
                        If MinValue > dblData Then MinValue = dblData
                    Next
                End If
                FSkipMark = FSkipMark + 1
            Next

            '計算最大/最小值 (依目前產生最大刻度間隔數為12)
            MaxBoundary = Val(Val(Left(Trim(CStr(MaxValue)), 1)) + 1) & Right("0000000000", Len(Trim(CStr(MaxValue))) - 1)
            '最大/最小刻度由前端指定
            If MaxBoundary < FmaxValue Then
                MaxBoundary = FmaxValue
            End If
            If MaxBoundary > 300 Then
                MaxBoundary = 300
            End If
            MinBoundary = 0
            '實際刻度 (高度) = MaxBoundary  - MinBoundary
            刻度高度 = MaxBoundary - MinBoundary

            Dim intY As Integer
            intY = 繪圖區_y左上原點 + 繪圖區_高度


            'Draw number line marks
            For mark As Decimal = MinBoundary To MaxBoundary Step MaxBoundary / 10
                myBrush.Color = Color.Blue
                ' Label 20 px left of the axis and 7 px up, centered on its line.
                G.DrawString(CStr(mark), New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 20, intY - 7)
                ' The dash style stays on the shared pen; DrawLineChart sets it again from
                ' DashStyle before each segment.
                penColor.DashStyle = DashStyle.Dash
                G.DrawLine(penColor, 繪圖區_x左上原點, intY, 繪圖區_x左上原點 + 繪圖區_寬度, intY)
                intY = intY - 繪圖區_高度 / 10
            Next

            G.DrawString(title, New Font("Arial", 7, FontStyle.Regular), myBrush, 5, 5)

        End Sub
        ''' <summary>
        ''' Holds a label position and its value; the Integer parameter rounds the Single value
        ''' passed in.
        ''' </summary>
        Private Class pointAndValue
            Public point As Point
            Public value As Integer
            Public Sub New(ByVal point As Point, ByVal value As Integer)
                Me.point = point
                Me.value = value
            End Sub

        End Class
    End Class

    ''' <summary>
    ''' Flat pie of the first table row: each column is a slice sized by its share of the row total,
    ''' with a color legend to the right and value/percent text inside each slice.
    ''' </summary>
    Public Class PieChart

        ''' <summary>
        ''' Filled by DrawPieChart and never cleared, so a second call on one instance adds a second
        ''' set of slices.
        ''' </summary>
        Private PieValues As New ArrayList
        Public TopMargin As Integer = 30
        Public LeftMargin As Integer = 30
        Public RightMargin As Integer = 30
        Public BottomMargin As Integer = 30

        Public dataSource As DataTable     '=多維陣列
        Private G As Graphics
        Private myBrush As SolidBrush = New SolidBrush(Color.Blue)
        Private penColor As Pen = New Pen(Color.Blue)
        Private BMP As Bitmap

        Private 繪圖區_x左上原點 As Single
        Private 繪圖區_y左上原點 As Single
        Private 繪圖區_寬度 As Single
        Private 繪圖區_高度 As Single

        Private MaxValue As Integer
        Private MinValue As Integer
        Private MaxBoundary As Integer
        Private MinBoundary As Integer
        Private 刻度高度 As Single
        Private 繪製高度 As Single

        Public ReadOnly Property DrawingColors()
            Get
                Return New Color() {Color.FromArgb(255, 51, 51, 255), _
                                        Color.FromArgb(255, 255, 255, 0), _
                                        Color.FromArgb(255, 204, 102, 0), _
                                        Color.FromArgb(255, 204, 204, 255), _
                                        Color.FromArgb(255, 153, 102, 255), _
                                        Color.FromArgb(255, 0, 153, 255), _
                                        Color.FromArgb(255, 255, 255, 153)}
            End Get
        End Property

        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal dt As DataTable)
            Call drawInit(G, BMP, width, height)
            繪圖區_x左上原點 = 0 + TopMargin
            繪圖區_y左上原點 = 0 + LeftMargin
            繪圖區_寬度 = BMP.Width - LeftMargin - RightMargin
            繪圖區_高度 = BMP.Height - TopMargin - BottomMargin

            dataSource = dt
        End Sub

        ''' <summary>
        ''' The bitmap goes straight into frmMain.PictureBox1.Image; the ByVal image argument is not
        ''' assigned, and no scale is drawn for this chart.
        ''' </summary>
        Public Sub ShowImage(ByVal image)
            RenderOutLine()

            If dataSource Is Nothing Then
                G.DrawString("沒有任何資料", New Font("Arial", 7, FontStyle.Regular), myBrush, BMP.Width / 2, BMP.Height / 2)
                Exit Sub
            Else
                Call DrawPieChart()
            End If

            frmMain.PictureBox1.Image = BMP

        End Sub

        Public Sub RenderOutLine()
            myBrush.Color = Color.FromArgb(0, 224, 224, 224)

            myBrush.Color = Color.FromArgb(255, 224, 224, 224)
            G.FillRectangle(myBrush, 0, 0, BMP.Width, BMP.Height)

            penColor.Color = Color.Gray
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度)
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度, 繪圖區_x左上原點 + 繪圖區_寬度, 繪圖區_y左上原點 + 繪圖區_高度)
            myBrush.Color = Color.Red

        End Sub

        ''' <summary>
        ''' Same scan and grid as the bar chart's version, but the top stays the data maximum
        ''' rounded up to its leading digit + 1 and zeros, e.g. 347 gives 400.
        ''' </summary>
        Public Sub RenderNumberLines()

            Dim strCols As String
            With dataSource
                strCols = .Columns.Count
            End With

            'Calculate Max value
            Dim icol As Integer
            Dim pData As DataRow
            Dim i As Integer
            Dim dblData As Single

            For Each pData In dataSource.Rows
                For i = 0 To dataSource.Columns.Count - 1
                    dblData = Val(pData(i))
                    If MaxValue < dblData Then MaxValue = dblData
                    If MinValue > dblData Then MinValue = dblData
                Next
            Next

            '計算最大/最小值 (依目前產生最大刻度間隔數為10)
            MaxBoundary = Val(Val(Left(Trim(CStr(MaxValue)), 1)) + 1) & Right("0000000000", Len(Trim(CStr(MaxValue))) - 1)
            MinBoundary = 0
            '實際刻度 (高度) = MaxBoundary  - MinBoundary
            刻度高度 = MaxBoundary - MinBoundary

            Dim intY As Integer
            intY = 繪圖區_y左上原點 + 繪圖區_高度


            'Draw number line marks
            For mark As Decimal = MinBoundary To MaxBoundary Step MaxBoundary / 10
                myBrush.Color = Color.Blue
                G.DrawString(CStr(mark), New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 20, intY)
                penColor.DashStyle = DashStyle.Dash
                G.DrawLine(penColor, 繪圖區_x左上原點, intY, 繪圖區_x左上原點 + 繪圖區_寬度, intY)
                intY = intY - 繪圖區_高度 / 10
            Next

        End Sub

        Public Sub DrawPieChart()

            Dim intX As Integer
            Dim intY As Integer
            Dim intMargin As Integer
            Dim sngY As Single

            ' The pie's bounding square starts at (60, 60) with default margins and its size is
            ' the shorter plot side minus 50: 400 x 300 gives min(340, 240) - 50 = 190.
            intX = 繪圖區_x左上原點 + 30
            intY = 繪圖區_x左上原點 + 30
            If 繪圖區_高度 > 繪圖區_寬度 Then
                intMargin = 繪圖區_寬度 - 50
            Else
                intMargin = 繪圖區_高度 - 50
            End If


            Dim StartAngle As Integer
            Dim EachArcWidth As Single
            Dim StartAngle1 As Integer

            With dataSource
                Dim Total As Single
                Dim intRow As Integer
                Dim rowValue As Single
                Dim intColumn As Integer
                Dim colValue As Single
                ' Only row 0 is used, and entries are made only when the total is positive, so an
                ' all-zero row or a table without rows draws no pie and no legend.
                If .Rows.Count > 0 Then
                    For intColumn = 0 To .Columns.Count - 1
                        colValue = Val(dataSource.Rows(0)(intColumn))
                        Total = Total + colValue
                    Next
                    For intColumn = 0 To .Columns.Count - 1
                        colValue = Val(dataSource.Rows(0)(intColumn))
                        If Total > 0 Then
                            ' percent is the share of the total: values 1, 1, 2 give 0.25, 0.25
                            ' and 0.5.
                            PieValues.Add(New PieValue(.Columns(intColumn).Caption, colValue, colValue / Total))
                        End If
                    Next
                End If
            End With

            Dim I As Integer = 0
            Dim Margin As Integer = 30
            For Each PieValue As PieValue In PieValues
                Dim DrawingColor As Color
                DrawingColor = DrawingColors(I Mod DrawingColors.Length)

                myBrush.Color = DrawingColor
                ' The end angle is rounded to a whole degree because StartAngle1 is Integer:
                ' shares 0.25, 0.25, 0.5 give 90, 180, 360.
                StartAngle1 = StartAngle + PieValue.percent * 360
                ' The last slice is forced to end at 360 so rounding never leaves a gap; comparing
                ' with the column count works because each column adds exactly one entry.
                If I + 1 = dataSource.Columns.Count Then
                    StartAngle1 = 360
                End If
                ' GDI+ measures angles clockwise from the positive x axis, so the first slice
                ' starts at 3 o'clock.
                G.FillPie(myBrush, intX, intY, intMargin, intMargin, StartAngle, StartAngle1 - StartAngle)

                ' Legend x is computed once as plot width - 60, 280 for a 340 px plot; rows start
                ' at y 30 and step 20.
                If sngY = 0 Then
                    sngY = 繪圖區_寬度 - RightMargin - LeftMargin
                End If

                G.FillRectangle(myBrush, sngY, Margin, 10, 10)
                penColor.Color = Color.Black
                G.DrawRectangle(penColor, sngY, Margin, 10, 10)
                myBrush.Color = Color.Black
                G.DrawString(PieValue.Title, New Font("Arial", 9, FontStyle.Regular), myBrush, sngY + 10, Margin - 2)
                Margin = Margin + 20

                Dim currentX As Integer
                Dim currentY As Integer
                Dim currentRadius As Integer
                ' The pie's x and y starts are equal (both plot top origin + 30), so intY gives
                ' the center on both axes.
                currentX = intY + intMargin / 2
                currentY = intY + intMargin / 2
                currentRadius = intMargin / 2
                ' The label anchor lies on the mid-angle at two thirds of the radius: a 0-90 slice
                ' with radius 95 puts it at 45 degrees, about 45 px right and 45 px down from the
                ' center.
                Dim angle1 As Single = StartAngle + (StartAngle1 - StartAngle) / 2

                Dim intArcX As Integer = currentX + currentRadius * 2 / 3 * Cos(angle1 * System.Math.PI / 180)
                Dim intArcY As Integer = currentY + currentRadius * 2 / 3 * Sin(angle1 * System.Math.PI / 180)

                myBrush.Color = Color.Black
                Dim strData As String
                ' Value, then the percent cut to four characters: a share of 0.3333 gives 33.3 and
                ' 0.25 gives 25.
                strData = PieValue.value & "(" & Left(CStr(PieValue.percent * 100), 4) & "%)"
                ' Moves the text 3 px left per character to roughly center it on the anchor.
                intArcX = intArcX - 3 * Len(strData)
                G.DrawString(strData, New Font("Microsoft Sans Serif", 9, FontStyle.Regular), myBrush, intArcX, intArcY)
                StartAngle = StartAngle1
                I = I + 1
            Next

        End Sub

        ''' <summary>
        ''' One slice: caption, raw value and share of the total, 0 to 1.
        ''' </summary>
        Friend Class PieValue
            Public Title As String
            Public value As Single
            Public percent As Single
            Public Sub New(ByVal Title As String, ByVal value As Single, ByVal percent As Single)
                Me.Title = Title
                Me.value = value
                Me.percent = percent
            End Sub
        End Class

        Private Class pointAndValue
            Public point As Point
            Public value As Integer
            Public Sub New(ByVal point As Point, ByVal value As Integer)
                Me.point = point
                Me.value = value
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' Two pseudo-3D pies side by side, from row 0 of dataSource (left, marked SYS) and dataSource1
    ''' (right, marked DIA), with the same range legend layout as Correlation. Slices that reach the
    ''' lower half get a darker 30 px wall beneath them.
    ''' </summary>
    Public Class PieChart3D

        Private PieValues As New ArrayList
        ''' <summary>
        ''' Slices of dataSource1, filled alongside PieValues; neither list is cleared between
        ''' calls.
        ''' </summary>
        Private PieValues1 As New ArrayList
        Public TopMargin As Integer = 30
        Public LeftMargin As Integer = 30
        Public RightMargin As Integer = 30
        Public BottomMargin As Integer = 30

        Public dataSource As DataTable     '=第一層
        Public dataSource1 As DataTable     '=第二層
        Private G As Graphics
        Private myBrush As SolidBrush = New SolidBrush(Color.Blue)
        Private penColor As Pen = New Pen(Color.Blue)
        Private BMP As Bitmap

        Private 繪圖區_x左上原點 As Single
        Private 繪圖區_y左上原點 As Single
        Private 繪圖區_寬度 As Single
        Private 繪圖區_高度 As Single

        Private MaxValue As Integer
        Private MinValue As Integer
        Private MaxBoundary As Integer
        Private MinBoundary As Integer
        Private 刻度高度 As Single
        Private 繪製高度 As Single

        ''' <summary>
        ''' Same ARGB values as the zones in Correlation.RenderOutLine, from the innermost zone
        ''' outward: six in the six-zone layout, four otherwise. The array has seven slots in both
        ''' cases, so slots not set here keep the default Color value, which is fully transparent.
        ''' </summary>
        Public ReadOnly Property DrawingColors()
            Get
                Dim mPieColor(6) As Color
                If Form2.rdoWHO.Checked Then
                    mPieColor(0) = Color.FromArgb(255, 186, 253, 182)
                    mPieColor(1) = Color.FromArgb(255, 186, 253, 182)
                    mPieColor(2) = Color.FromArgb(255, 186, 253, 182)
                    mPieColor(3) = Color.FromArgb(255, 248, 191, 120)
                    mPieColor(4) = Color.FromArgb(255, 237, 126, 8)
                    mPieColor(5) = Color.FromArgb(255, 228, 11, 6)
                Else
                    mPieColor(0) = Color.FromArgb(255, 186, 253, 182)
                    mPieColor(1) = Color.FromArgb(255, 248, 191, 120)
                    mPieColor(2) = Color.FromArgb(255, 237, 126, 8)
                    mPieColor(3) = Color.FromArgb(255, 228, 11, 6)
                End If
                Return mPieColor
            End Get
        End Property

        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal dt As DataTable, ByVal dt1 As DataTable)
            Call drawInit(G, BMP, width, height)
            繪圖區_x左上原點 = 0 + TopMargin
            繪圖區_y左上原點 = 0 + LeftMargin
            繪圖區_寬度 = BMP.Width - LeftMargin - RightMargin
            繪圖區_高度 = BMP.Height - TopMargin - BottomMargin

            dataSource = dt
            dataSource1 = dt1
        End Sub

        ''' <summary>
        ''' Only dataSource is checked for Nothing; DrawPieChart also reads dataSource1, which must
        ''' be set and, when dataSource has rows, have a row of its own.
        ''' </summary>
        Public Sub ShowImage(ByRef image)
            RenderOutLine()

            If dataSource Is Nothing Then
                G.DrawString("沒有任何資料", New Font("Arial", 7, FontStyle.Regular), myBrush, BMP.Width / 2, BMP.Height / 2)
                Exit Sub
            Else
                Call DrawPieChart()
            End If

            image = BMP

        End Sub

        Public Sub RenderOutLine()

            myBrush.Color = Color.FromArgb(0, 224, 224, 224)

            myBrush.Color = Color.FromArgb(255, 224, 224, 224)
            G.FillRectangle(myBrush, 0, 0, BMP.Width, BMP.Height)


            penColor.Color = Color.Gray
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度)
            G.DrawLine(penColor, 繪圖區_x左上原點, 繪圖區_y左上原點 + 繪圖區_高度, 繪圖區_x左上原點 + 繪圖區_寬度, 繪圖區_y左上原點 + 繪圖區_高度)
            myBrush.Color = Color.Red

        End Sub

        Public Sub RenderNumberLines()

            Dim strCols As String
            With dataSource
                strCols = .Columns.Count
            End With

            'Calculate Max value
            Dim icol As Integer
            Dim pData As DataRow
            Dim i As Integer
            Dim dblData As Single

            For Each pData In dataSource.Rows
                For i = 0 To dataSource.Columns.Count - 1
                    dblData = Val(pData(i))
                    If MaxValue < dblData Then MaxValue = dblData
                    If MinValue > dblData Then MinValue = dblData
                Next
            Next

            '計算最大/最小值 (依目前產生最大刻度間隔數為10)
            MaxBoundary = Val(Val(Left(Trim(CStr(MaxValue)), 1)) + 1) & Right("0000000000", Len(Trim(CStr(MaxValue))) - 1)
            MinBoundary = 0
            '實際刻度 (高度) = MaxBoundary  - MinBoundary
            刻度高度 = MaxBoundary - MinBoundary

            Dim intY As Integer
            intY = 繪圖區_y左上原點 + 繪圖區_高度


            'Draw number line marks
            For mark As Decimal = MinBoundary To MaxBoundary Step MaxBoundary / 10
                myBrush.Color = Color.Blue
                G.DrawString(CStr(mark), New Font("Arial", 7, FontStyle.Regular), myBrush, 繪圖區_x左上原點 - 20, intY)
                penColor.DashStyle = DashStyle.Dash
                G.DrawLine(penColor, 繪圖區_x左上原點, intY, 繪圖區_x左上原點 + 繪圖區_寬度, intY)
                intY = intY - 繪圖區_高度 / 10
            Next

        End Sub
        ''' <summary>
        ''' Returns the center plus the radius along cosine for x and sine for y. Every call passes
        ''' equal semi-axes, so either branch gives the circle point: center (155, 155), radius 95
        ''' and 90 degrees give (155, 250).
        ''' </summary>
        Public Function PeripheralPoint(ByVal xCenter As Double, ByVal yCenter As Double, _
              ByVal semiMajor As Double, ByVal semiMinor As Double, ByVal angleDegrees As Double) As PointF

            Dim angleRadians As Double = angleDegrees * System.Math.PI / 180
            Dim pnt As New PointF()

            ' Given semi-major, semi-minor, and center X and Y, return a PointF
            ' on the edge of an ellipse.
            If angleRadians = 0 Or angleRadians = 180 Then
                pnt.X = CSng(xCenter + semiMajor * System.Math.Cos(angleRadians))
            Else
                pnt.X = CSng(xCenter + semiMinor * System.Math.Cos(angleRadians))
            End If

            pnt.Y = CSng(yCenter + semiMinor * System.Math.Sin(angleRadians))

            Return pnt

        End Function

        Public Sub DrawPieChart()
            Dim intX As Integer
            Dim intY As Integer
            Dim intMargin As Integer
            Dim sngY1 As Single
            Dim sngY As Single
            Dim sngY2 As Single

            intX = 繪圖區_x左上原點 + 30
            intY = 繪圖區_x左上原點 + 30
            ' Two pies must fit across, so a wide plot uses half its width minus 100, otherwise
            ' its height minus 100: 800 x 400 gives a plot of 740 x 340, 680 < 740, so the pie is
            ' 240.
            If 繪圖區_高度 * 2 > 繪圖區_寬度 Then
                intMargin = 繪圖區_寬度 / 2 - 100
            Else
                intMargin = 繪圖區_高度 - 100
            End If
            ' Keeps the pie size at least 1 on small bitmaps.
            If intMargin < 0 Then
                intMargin = 1
            End If

            Dim StartAngle As Integer
            Dim EachArcWidth As Integer
            Dim StartAngle1 As Integer
            Dim EachArcWidth1 As Integer

            With dataSource
                Dim Total As Single
                Dim intRow As Integer
                Dim rowValue As Single
                With dataSource1
                    Dim Total1 As Single
                    Dim intRow1 As Integer
                    Dim rowValue1 As Single

                    Dim intColumn As Integer
                    Dim colValue As Single

                    Dim inColumn1 As Integer
                    Dim colValue1 As Single

                    ' With rows, row 0 of each table gives the values and shares; dataSource1 must
                    ' then have a row too.
                    If dataSource.Rows.Count > 0 Then
                        For intColumn = 0 To dataSource.Columns.Count - 1
                            colValue = Val(dataSource.Rows(0)(intColumn))
                            Total = Total + colValue
                        Next
                        For inColumn1 = 0 To dataSource1.Columns.Count - 1
                            colValue1 = Val(dataSource1.Rows(0)(inColumn1))
                            Total1 = Total1 + colValue1
                        Next

                        With dataSource
                            For intColumn = 0 To .Columns.Count - 1
                                colValue = Val(dataSource.Rows(0)(intColumn))
                                If Total > 0 Then
                                    PieValues.Add(New PieValue(.Columns(intColumn).Caption, colValue, colValue / Total))
                                End If
                            Next
                        End With
                        With dataSource1
                            For inColumn1 = 0 To .Columns.Count - 1
                                colValue1 = Val(dataSource1.Rows(0)(inColumn1))
                                If Total1 > 0 Then
                                    PieValues1.Add(New PieValue(.Columns(inColumn1).Caption, colValue1, colValue1 / Total1))
                                End If
                            Next
                        End With
                    Else
                        ' Without rows each column still gets an entry with value and share 0, so
                        ' the legend is drawn; every slice then spans the full circle and the last
                        ' one painted is the one seen.
                        For intColumn = 0 To dataSource.Columns.Count - 1
                            PieValues.Add(New PieValue(dataSource.Columns(intColumn).Caption, Nothing, Nothing))
                        Next
                        For inColumn1 = 0 To dataSource1.Columns.Count - 1
                            PieValues1.Add(New PieValue(dataSource1.Columns(inColumn1).Caption, Nothing, Nothing))
                        Next

                    End If

                End With

            End With
            Dim s, s1 As String
            Dim Z As Integer
            Dim Y As Integer
            Dim Y3 As Integer
            Dim Y4 As Integer
            Dim Y5 As Integer
            ' Same layout switch as Correlation.RenderOutLine: Z shifts the range columns and Y is
            ' the first legend row, 180 or 130.
            If Form2.rdoWHO.Checked Then
                Z = 40
                If Form2.RadioButton5.Checked = True Then Z = 80
                Y = 180
            Else
                Z = 0
                Y = 130
            End If

            Dim I As Integer = 0
            Dim Margin As Integer = 30
            Dim JL As Integer = 0
            For Each PieValue As PieValue In PieValues
                ' The SYS caption is redrawn at the left pie's corner on every pass.
                G.DrawString("SYS", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, intX, intY)
                Dim DrawingColor As Color
                DrawingColor = DrawingColors(I Mod DrawingColors.Length)
                myBrush.Color = DrawingColor
                ' End angle in whole degrees; the last column's slice, or every slice when the
                ' table has no rows, ends at 360.
                EachArcWidth = StartAngle + PieValue.percent * 360
                If I + 1 = dataSource.Columns.Count Or dataSource.Rows.Count = 0 Then
                    EachArcWidth = 360
                End If
                ' Angles 0 to 180 form the lower half in GDI+, clockwise from 3 o'clock, so only
                ' slices that start or end there get a wall.
                If StartAngle <= 180 Or EachArcWidth <= 180 Then
                    myBrush.Color = Color.FromArgb(255, 41, 163, 39)
                    myBrush.Color = Color.FromArgb(255, 200, 200, 0)
                    ' Wall color halves each channel, rounding halves to even: 186, 253, 182
                    ' becomes 93, 126, 91.
                    myBrush.Color = Color.FromArgb(255, DrawingColor.R / 2, DrawingColor.G / 2, DrawingColor.B / 2)
                    Dim grfx As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath()

                    ' The wall follows the slice only up to 180 degrees: the top arc, a 30 px drop
                    ' at the start angle, the same arc 30 px lower, then a line back up at the end
                    ' angle.
                    If EachArcWidth >= 180 Then
                        grfx.AddArc(intX, intY, intMargin, intMargin, StartAngle, 180 - StartAngle)
                    Else
                        grfx.AddArc(intX, intY, intMargin, intMargin, StartAngle, EachArcWidth - StartAngle)
                    End If
                    Dim xCenter As Double = intX + (intMargin / 2)
                    Dim yCenter As Double = intY + (intMargin / 2)
                    Dim pt As PointF = PeripheralPoint(xCenter, yCenter, intMargin / 2, intMargin / 2, _
                          StartAngle)
                    Dim pt1 As PointF = pt
                    pt1.Y = pt1.Y + 30
                    grfx.AddLine(pt, pt1)
                    If EachArcWidth >= 180 Then
                        grfx.AddArc(intX, intY + 30, intMargin, intMargin, StartAngle, 180 - StartAngle)
                        pt = PeripheralPoint(xCenter, yCenter, intMargin / 2, intMargin / 2, _
                            180)
                    Else
                        grfx.AddArc(intX, intY + 30, intMargin, intMargin, StartAngle, EachArcWidth - StartAngle)
                        pt = PeripheralPoint(xCenter, yCenter, intMargin / 2, intMargin / 2, _
                            EachArcWidth)
                    End If



                    pt1 = pt
                    pt.Y = pt.Y + 30
                    grfx.AddLine(pt, pt1)

                    ' Filled and outlined before the slice face, which is drawn next and covers
                    ' the wall's upper part.
                    G.FillPath(myBrush, grfx)
                    G.DrawPath(Pens.Black, grfx)

                    Dim ptfa(5) As PointF
                    ptfa(0).X = 300
                    ptfa(0).Y = 300

                    ptfa(1).X = 320
                    ptfa(1).Y = 320

                    ptfa(2).X = 340
                    ptfa(2).Y = 300

                    ptfa(3).X = 340
                    ptfa(3).Y = 340

                    ptfa(4).X = 320
                    ptfa(4).Y = 360

                    ptfa(5).X = 300
                    ptfa(5).Y = 340
                End If




                myBrush.Color = DrawingColor
                G.FillPie(myBrush, intX, intY, intMargin, intMargin, StartAngle, EachArcWidth - StartAngle)
                G.DrawPie(Pens.Black, intX, intY, intMargin, intMargin, StartAngle, EachArcWidth - StartAngle)

                ' Legend x is set once from the pie size: 30 * 5.5 + 2 * 240 = 645 for a 240 px
                ' pie.
                If sngY1 = 0 Then
                    sngY1 = 繪圖區_x左上原點 * 5.5 + intMargin * 2
                End If


                '表格1---------
                G.FillRectangle(myBrush, sngY1, Y, 15, 15)
                ' The swatch just filled used myBrush while it still held the slice color; swatch
                ' rows step 25 px up from Y, as in Correlation's legend.
                penColor.Color = Color.Black
                G.DrawRectangle(penColor, sngY1, Y, 15, 15)
                myBrush.Color = Color.Black


                G.DrawString(PieValue.Title, New Font("Arial", 9, FontStyle.Regular), myBrush, sngY1 + 16, Y)


                ' Range strings follow the same table as Correlation.RenderOutLine; ss numbers the
                ' first three slices I, II, III.
                Dim ss As String
                s = "   < 120"
                s1 = "     < 80"
                ss = "I"
                If Form2.rdoWHO.Checked Then
                    Select Case I
                        Case 1
                            s = "120 ~ 129"
                            s1 = "  80 ~ 84"
                            ss = "II"
                        Case 2
                            s = "130 ~ 139"
                            s1 = "  85 ~ 89"
                            ss = "III"
                        Case 3
                            s = "140 ~ 159"
                            s1 = "  90 ~ 99"
                        Case 4
                            s = "160 ~ 179"
                            s1 = "100 ~ 109"
                        Case 5
                            s = "  >= 180"
                            s1 = "  >= 110"
                    End Select

                Else
                    Select Case I
                        Case 1
                            s = "120 ~ 139"
                            s1 = "  80 ~ 89"
                        Case 2
                            s = "140 ~ 159"
                            s1 = "  90 ~ 99"
                        Case 3
                            s = "  >= 160"
                            s1 = "  >= 100"

                    End Select
                End If
                G.DrawString(s, New Font("Arial", 9, FontStyle.Regular), myBrush, sngY1 + Z + 130, Y)

                If I = 0 Then
                    G.DrawString("and", New Font("Arial", 9, FontStyle.Regular), myBrush, sngY1 + Z + 205, Y)
                Else
                    G.DrawString("or", New Font("Arial", 9, FontStyle.Regular), myBrush, sngY1 + Z + 210, Y)
                End If
                G.DrawString(s1, New Font("Arial", 9, FontStyle.Regular), myBrush, sngY1 + Z + 240, Y)
                ' In the six-zone layout the first three swatches also carry their numeral, moved
                ' 1.5 px left per index as the text widens.
                If Form2.rdoWHO.Checked And I < 3 Then
                    G.DrawString(ss, New Font("Arial", 9, FontStyle.Regular), myBrush, sngY1 + 5 - I * 1.5, Y)
                End If

                Y = Y - 25
                ' Center of the left pie; the label anchor lies on the mid-angle at two thirds of
                ' the radius, as in PieChart.
                Y4 = intY + intMargin / 2
                Y5 = intY + intMargin / 2
                Y3 = intMargin / 2
                Dim angle1 As Single = StartAngle + (EachArcWidth - StartAngle) / 2
                Dim intArcX As Integer = Y4 + Y3 * 2 / 3 * Cos(angle1 * System.Math.PI / 180)
                Dim intArcY As Integer = Y5 + Y3 * 2 / 3 * Sin(angle1 * System.Math.PI / 180)
                myBrush.Color = Color.Black
                Dim strData As String
                strData = PieValue.value & "(" & Left(CStr(PieValue.percent * 100), 4) & "%)"

                intArcX = intArcX - 3 * Len(strData)
                ' Slices with value 0 get no text.
                If PieValue.value > 0 Then
                    G.DrawString(strData, New Font("Microsoft Sans Serif", 9, FontStyle.Regular), myBrush, intArcX, intArcY - 9)
                    If Form2.rdoWHO.Checked And I < 3 Then
                        G.DrawString(ss, New Font("Microsoft Sans Serif", 9, FontStyle.Regular), myBrush, intArcX + 15, intArcY - 25)
                    End If
                End If


                StartAngle = EachArcWidth


                I = I + 1
                ' sngY keeps the legend x for the SYS/DIA headers; with no slices it stays 0.
                sngY = sngY1
            Next
            s = "SYS"
            s1 = "DIA"
            ' Headers go one row above the last legend row, shifted by Z like the range columns.
            G.DrawString(s, New Font("Arial", 9, FontStyle.Regular), myBrush, sngY + Z + 147, Y)
            G.DrawString(s1, New Font("Arial", 9, FontStyle.Regular), myBrush, sngY + Z + 257, Y)

            Dim jj As Integer = 30

            For Each PieValue As PieValue In PieValues1
                ' The right pie starts at 30 * 4 + pie size, 120 + 240 = 360 for a 240 px pie, at
                ' the same y as the left one.
                intX = 繪圖區_x左上原點 * 4 + intMargin
                G.DrawString("DIA", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, intX, intY)
                Dim DrawingColor As Color
                DrawingColor = DrawingColors(JL Mod DrawingColors.Length)
                myBrush.Color = DrawingColor
                ' StartAngle1 is 0 until this loop first sets it, so the right pie's angles run
                ' independently of the left pie's.
                EachArcWidth1 = StartAngle1 + PieValue.percent * 360
                If JL + 1 = dataSource1.Columns.Count Or dataSource1.Rows.Count = 0 Then
                    EachArcWidth1 = 360
                End If
                ' Same wall construction as the left pie, from the right pie's own angles.
                If StartAngle1 <= 180 Or EachArcWidth1 <= 180 Then
                    myBrush.Color = Color.FromArgb(255, DrawingColor.R / 2, DrawingColor.G / 2, DrawingColor.B / 2)
                    Dim grfx As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath()

                    If EachArcWidth1 >= 180 Then
                        grfx.AddArc(intX, intY, intMargin, intMargin, StartAngle1, 180 - StartAngle1)
                    Else
                        grfx.AddArc(intX, intY, intMargin, intMargin, StartAngle1, EachArcWidth1 - StartAngle1)
                    End If
                    Dim xCenter As Double = intX + (intMargin / 2)
                    Dim yCenter As Double = intY + (intMargin / 2)
                    Dim pt As PointF = PeripheralPoint(xCenter, yCenter, intMargin / 2, intMargin / 2, _
                          StartAngle1)
                    Dim pt1 As PointF = pt
                    pt1.Y = pt1.Y + 30
                    grfx.AddLine(pt, pt1)
                    If EachArcWidth1 >= 180 Then
                        grfx.AddArc(intX, intY + 30, intMargin, intMargin, StartAngle1, 180 - StartAngle1)
                        pt = PeripheralPoint(xCenter, yCenter, intMargin / 2, intMargin / 2, _
                            180)
                    Else
                        grfx.AddArc(intX, intY + 30, intMargin, intMargin, StartAngle1, EachArcWidth1 - StartAngle1)
                        pt = PeripheralPoint(xCenter, yCenter, intMargin / 2, intMargin / 2, _
                            EachArcWidth1)
                    End If
                    pt1 = pt
                    pt.Y = pt.Y + 30
                    grfx.AddLine(pt, pt1)
                    G.FillPath(myBrush, grfx)
                    G.DrawPath(Pens.Black, grfx)
                End If
                myBrush.Color = DrawingColor
                G.FillPie(myBrush, intX, intY, intMargin, intMargin, StartAngle1, EachArcWidth1 - StartAngle1)
                G.DrawPie(Pens.Black, intX, intY, intMargin, intMargin, StartAngle1, EachArcWidth1 - StartAngle1)

                If sngY2 = 0 Then
                    sngY2 = 繪圖區_寬度 - RightMargin - LeftMargin
                End If
                Y = Y + 20
                ' Center of the right pie, using its own x start.
                Y4 = intX + intMargin / 2
                Y5 = intY + intMargin / 2
                Y3 = intMargin / 2
                Dim angle1 As Single = StartAngle1 + (EachArcWidth1 - StartAngle1) / 2
                Dim intArcX As Integer = Y4 + Y3 * 2 / 3 * Cos(angle1 * System.Math.PI / 180)
                Dim intArcY As Integer = Y5 + Y3 * 2 / 3 * Sin(angle1 * System.Math.PI / 180)
                Dim ss As String
                ss = "I"
                ' The right pie's first three slices carry the same numerals, shown only in the
                ' six-zone layout.
                Select Case JL
                    Case 1
                        ss = "II"
                    Case 2
                        ss = "III"
                End Select

                myBrush.Color = Color.Black
                Dim strData As String
                strData = PieValue.value & "(" & Left(CStr(PieValue.percent * 100), 4) & "%)"

                intArcX = intArcX - 3 * Len(strData)
                If PieValue.value > 0 Then
                    G.DrawString(strData, New Font("Microsoft Sans Serif", 9, FontStyle.Regular), myBrush, intArcX, intArcY - 9)
                    If Form2.rdoWHO.Checked And JL < 3 Then
                        G.DrawString(ss, New Font("Microsoft Sans Serif", 9, FontStyle.Regular), myBrush, intArcX + 15, intArcY - 25)
                    End If
                End If

                StartAngle1 = EachArcWidth1
                JL = JL + 1
            Next
        End Sub

        ''' <summary>
        ''' One slice of either pie: caption, raw value and share of its table's total.
        ''' </summary>
        Friend Class PieValue
            Public Title As String
            Public value As Single
            Public percent As Single
            Public Sub New(ByVal Title As String, ByVal value As Single, ByVal percent As Single)
                Me.Title = Title
                Me.value = value
                Me.percent = percent
            End Sub
        End Class

        Private Class pointAndValue
            Public point As Point
            Public value As Integer
            Public Sub New(ByVal point As Point, ByVal value As Integer)
                Me.point = point
                Me.value = value
            End Sub
        End Class

    End Class

End Class
