' Renders a two-channel, 128-sample oscilloscope view onto a bitmap that becomes the form's
' background image. TransferScopeData takes new samples: it unpacks the packed words into
' per-channel arrays with DataAcquisition8 or DataAcquisition16, rotates them by the scope pointer
' in ArrangeCircular, and hands them to PlotScope. PlotScope stores them in m_Channel1Data and
' m_Channel2Data and calls DrawBitMap. The name, time base, delay and trigger-mark setters redraw
' from those stored arrays. AutoTrigger, SetIncPerDiv and To16BitMode only change state that shows
' at the next draw. Every drawing routine reads the content size and axis lengths, and only the
' resize handler computes them.
Option Strict Off
Option Explicit On 
Imports System
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Public Class WinScope

#Region " Member Variables and Properties"

    Private map As C_NBMap
    ''' <summary>
    ''' Supplies the Int2Hex and Unsign2Sign conversions used when unpacking samples.
    ''' </summary>
    Private dic As C_Dictionary

    ''' <summary>
    ''' Adds the AUTO TRIGGER text when drawing and forces the trigger mark to offset zero.
    ''' </summary>
    Private m_bAutoState As Boolean = False
    Private m_bHoldState As Boolean = False

    ''' <summary>
    ''' Read only when the trigger mark is drawn outside auto mode; DrawBitMap turns it into a
    ''' horizontal offset in divisions.
    ''' </summary>
    Private m_iTriggerDelay As Integer = 0
    ''' <summary>
    ''' Set by every TransferScopeData and cleared by ResetTriggerMark; the T mark is drawn only
    ''' while it is True.
    ''' </summary>
    Private m_bTriggerVisible As Boolean = False
    ''' <summary>
    ''' Replaced by a new bitmap on every DrawBitMap call, which the callers then assign as
    ''' BackgroundImage.
    ''' </summary>
    Private m_MyImage As Bitmap

    ''' <summary>
    ''' Last plotted samples, one per horizontal position 0..127. PlotScope fills them and every
    ''' redraw reads them, so the setters can redraw without new data.
    ''' </summary>
    Private m_Channel1Data(127) As Integer
    Private m_Channel2Data(127) As Integer

    ''' <summary>
    ''' ContentX/Y is the bitmap size and LengthAxesX/Y the grid size; all four stay 0 until the
    ''' first Resize event.
    ''' </summary>
    Private ContentX, ContentY As Integer
    Private LengthAxesX, LengthAxesY As Integer
    ''' <summary>
    ''' Grid margin and legend strip in pixels. The grid's top edge lies at m_Border +
    ''' m_LegendHeight = 80, which the drawing code calls ScopeBottomLine.
    ''' </summary>
    Private m_Border As Integer = 30
    Private m_LegendHeight As Integer = 50
    ''' <summary>
    ''' Counts per vertical division. Signed traces span ±(4*m_iIncPerDiv-1) over the grid and
    ''' unsigned ones 0..8*m_iIncPerDiv-1, so 32 gives full scale for 8-bit samples.
    ''' </summary>
    Private m_iIncPerDiv As Integer = 32
    Private m_b16BitMode As Boolean = False
    ''' <summary>
    ''' Last channel types, reused by the redraws that receive no type argument.
    ''' </summary>
    Private m_Ch1Type As C_Dictionary.E_DataType = C_Dictionary.E_DataType.SIGNED8
    Private m_Ch2Type As C_Dictionary.E_DataType = C_Dictionary.E_DataType.SIGNED8
    Private m_sSignal1Name As String = "Ch1"
    Private m_sSignal2Name As String = "Ch2"
    Private m_sTimeBase As String = String.Empty

#End Region


#Region " Constructors and methods"
    Public Sub New(ByRef NBMAP As C_NBMap, ByRef Dictionary As C_Dictionary)
        MyBase.New()
        InitializeComponent()
        'Alten nachbarschaftsmap speichern
        map = NBMAP
        dic = Dictionary
        m_iIncPerDiv = 32
    End Sub

#End Region

#Region " Public Methods"
    ''' <summary>
    ''' Only sets the flag and shows or hides the hold label; nothing is redrawn.
    ''' </summary>
    Public Sub Hold(ByVal State As Boolean)
        m_bHoldState = State
        LB_Hold.Visible = m_bHoldState
    End Sub

    ''' <summary>
    ''' Takes effect at the next redraw.
    ''' </summary>
    Public Sub AutoTrigger(ByVal State As Boolean)
        m_bAutoState = State
    End Sub

    ''' <summary>
    ''' Redraws from the stored samples. Any drawing exception is swallowed, so BackgroundImage
    ''' keeps the previous bitmap.
    ''' </summary>
    Public Sub SetDelay(ByVal Delay As Integer)
        m_iTriggerDelay = Delay
        Try
            DrawBitMap(m_Ch1Type, m_Ch2Type)
            Me.BackgroundImage = m_MyImage
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same redraw pattern as SetDelay; the name appears in the channel 1 legend line.
    ''' </summary>
    Public Sub SetSignal1Name(ByVal sName As String)
        m_sSignal1Name = sName
        Try
            DrawBitMap(m_Ch1Type, m_Ch2Type)
            Me.BackgroundImage = m_MyImage
        Catch ex As Exception
        End Try
    End Sub

    Public Sub SetSignal2Name(ByVal sName As String)
        m_sSignal2Name = sName
        Try
            DrawBitMap(m_Ch1Type, m_Ch2Type)
            Me.BackgroundImage = m_MyImage
        Catch ex As Exception
        End Try
    End Sub

    Public Sub SetTimeBaseDisplay(ByVal sTimeBase As String)
        m_sTimeBase = sTimeBase
        Try
            DrawBitMap(m_Ch1Type, m_Ch2Type)
            Me.BackgroundImage = m_MyImage
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Hides the T mark until the next TransferScopeData sets it visible again.
    ''' </summary>
    Public Sub ResetTriggerMark()
        m_bTriggerVisible = False
        Try
            DrawBitMap(m_Ch1Type, m_Ch2Type)
            Me.BackgroundImage = m_MyImage
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' No redraw happens; the new scale applies from the next draw, both to the traces and to the
    ''' Inc/Div legend text.
    ''' </summary>
    Public Sub SetIncPerDiv(ByVal iIncDiv As Integer)
        m_iIncPerDiv = iIncDiv
    End Sub

    ''' <summary>
    ''' Chooses the unpacking routine for the next TransferScopeData and the [8 Bits]/[16 Bits]
    ''' legend text; nothing is redrawn.
    ''' </summary>
    Public Sub To16BitMode(ByVal State As Boolean)
        m_b16BitMode = State
    End Sub
    ''' <summary>
    ''' SCOPE_DATA carries 64 packed words at indices 1..64, and index 0 is not read. Only
    ''' SIGNED8/16/32 count as signed. In 16-bit mode both channels receive the same samples, and
    ''' Ch1Type alone decides signedness. The unpacked samples are rotated by iScopepnt, plotted,
    ''' and the trigger mark is made visible.
    ''' </summary>
    Public Sub TransferScopeData(ByRef SCOPE_DATA() As Integer, ByVal iScopepnt As Integer, ByVal Ch1Type As C_Dictionary.E_DataType, ByVal Ch2Type As C_Dictionary.E_DataType)
        Dim Ch1_Signed, ch2_Signed As Boolean
        Dim ch1_Unsigned(127) As Integer
        Dim ch2_Unsigned(127) As Integer
        Ch1_Signed = True
        ch2_Signed = True
        m_Ch1Type = Ch1Type
        m_Ch2Type = Ch2Type
        m_bTriggerVisible = True
        Select Case Ch1Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                Ch1_Signed = True
            Case Else
                Ch1_Signed = False
        End Select

        Select Case Ch2Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                ch2_Signed = True
            Case Else
                ch2_Signed = False
        End Select

        If Not m_b16BitMode Then
            DataAcquisition8(SCOPE_DATA, ch1_Unsigned, ch2_Unsigned, Ch1_Signed, ch2_Signed)
        Else
            DataAcquisition16(SCOPE_DATA, ch1_Unsigned, ch2_Unsigned, Ch1_Signed)
        End If

        ArrangeCircular(ch1_Unsigned, ch2_Unsigned, iScopepnt)
        PlotScope(ch1_Unsigned, ch2_Unsigned, Ch1Type, Ch2Type)

    End Sub

    ''' <summary>
    ''' Rotates both channels left so that output(i) = input((i + start) mod 128). The start is
    ''' derived from the halved pointer because each packed word holds two samples per channel.
    ''' iScopePnt = 10 gives Ch1 start 6 and Ch2 start 5, and iScopePnt = 11 gives 6 for both.
    ''' </summary>
    Private Sub ArrangeCircular(ByRef iCh1() As Integer, ByRef iCh2() As Integer, ByVal iScopePnt As Integer)
        Dim i, iStartCh1, iSrc As Integer
        Dim iDummyData1(127), iDummyData2(127), iStartCh2 As Integer

        If iScopePnt Mod 2 = 0 Then 'Even
            iStartCh1 = iScopePnt / 2 + 1
            iStartCh2 = iScopePnt / 2
        Else
            iStartCh1 = iScopePnt \ 2 + 1
            iStartCh2 = iStartCh1
        End If
        ' Reducing both starts below 128 lets a single subtraction per index keep iSrc within
        ' 0..127.
        Do While iStartCh1 >= 128
            iStartCh1 -= 128
        Loop
        Do While iStartCh2 >= 128
            iStartCh2 -= 128
        Loop


        For i = 0 To 127
            iSrc = i + iStartCh1
            If iSrc > 127 Then iSrc -= 128
            iDummyData1(i) = iCh1(iSrc)
            iSrc = i + iStartCh2
            If iSrc > 127 Then iSrc -= 128
            iDummyData2(i) = iCh2(iSrc)
        Next

        ' Copied back through temporaries because rotating in place would overwrite samples not
        ' yet read.
        For i = 0 To 127
            iCh1(i) = iDummyData1(i)
            iCh2(i) = iDummyData2(i)
        Next

    End Sub


    ''' <summary>
    ''' Example: a 400x300 form gives a 390x270 bitmap and a 330x160 grid (270 - 60 - 50). The hold
    ''' label is pinned near the top-right corner.
    ''' </summary>
    Private Sub Oszilloskop_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ContentX = Me.Width - 10
        ContentY = Me.Height - 30
        LengthAxesX = ContentX - (2 * m_Border)
        LengthAxesY = ContentY - (2 * m_Border) - m_LegendHeight
        LB_Hold.Location = New Point(ContentX - LB_Hold.Size.Width - 10, 10)

        Try
            DrawBitMap(m_Ch1Type, m_Ch2Type)
            Me.BackgroundImage = m_MyImage
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WinScope_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' Cancelling the close and hiding the window keeps the form and its stored samples alive.
        e.Cancel = True
        Me.Hide()
    End Sub
#End Region

#Region " Private Methods"
    Private Flag As Integer

    ''' <summary>
    ''' Builds a fresh bitmap holding the grid, zero lines, traces, legend and trigger mark, then
    ''' disposes its drawing objects. Analog channels get one polyline from CreatePoints, and bit
    ''' types get eight lanes from CreatePntAnalyser.
    ''' </summary>
    Private Sub DrawBitMap(ByVal Ch1_Type As C_Dictionary.E_DataType, ByVal Ch2_Type As C_Dictionary.E_DataType)
        Dim bPen1 As Pen
        Dim Cursorpen As Pen
        Dim Pen1Scala, Pen2Scala As Pen
        Dim TextBrush() As SolidBrush
        Dim xPerDiv, yPerDiv As Single
        Dim ScopeBottomLine As Integer
        Dim i As Integer
        Dim g As Graphics
        Dim sMode As String
        Dim bCh1Analog As Boolean = False
        Dim bCh2Analog As Boolean = False
        Dim bAnyAnalog As Boolean = False
        Dim LaneBaseLine As Single
        Dim bCh1Signed As Boolean = True
        Dim bCh2Signed As Boolean = True
        Dim iScopeOffset As Integer = 0
        Dim dTriggerOffset As Double = 0

        ' bCh1Analog selects an analog trace, and False draws eight bit lanes instead. bCh1Signed
        ' puts the zero line at mid-grid instead of the bottom. A type in neither list keeps
        ' bCh1Analog False and is drawn as bit lanes.
        Select Case Ch1_Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                bCh1Analog = True
                bCh1Signed = True
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.UNSIGNED8, _
            C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                bCh1Analog = True
                bCh1Signed = False
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                bCh1Analog = False
                bCh1Signed = False
        End Select

        Select Case Ch2_Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                bCh2Analog = True
                bCh2Signed = True
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.UNSIGNED8, _
            C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                bCh2Analog = True
                bCh2Signed = False
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                bCh2Analog = False
                bCh2Signed = False
        End Select

        bAnyAnalog = bCh1Analog Or bCh2Analog

        'Init Pens And Brushes
        bPen1 = New Pen(Color.White, 2.0)
        Pen1Scala = New Pen(Color.DarkSlateGray, 1.0)
        Pen2Scala = New Pen(Color.White, 5)
        Dim Pen2Ch1 As Pen = New Pen(Color.Yellow, 1.5)
        Dim Pen2Ch2 As Pen = New Pen(Color.Magenta, 1.5)

        'Graphicspen for the markers
        Cursorpen = New Pen(Color.Green, 1.0)

        ' Index 0 is never set; the brushes are used and disposed only over 1..4.
        ReDim TextBrush(4)
        Pen2Scala.SetLineCap(LineCap.NoAnchor, LineCap.ArrowAnchor, Drawing2D.DashCap.Round)
        TextBrush(1) = New SolidBrush(Color.Yellow)
        TextBrush(2) = New SolidBrush(Color.Magenta)
        TextBrush(3) = New SolidBrush(Color.CadetBlue)
        TextBrush(4) = New SolidBrush(Color.DarkGray)

        Dim MyFont As Font
        MyFont = LB_Hold.Font


        Dim TickPnts(1) As PointF
        Dim SignalPoints(127) As PointF
        Dim SignalPointsAnalyser(255) As PointF
        ' One division spans 20 samples. With LengthAxesX = 330, xPerDiv ≈ 51.97 px, and
        ' Int(127/20) = 6 gives vertical lines at divisions 0..6.
        xPerDiv = 20 * (LengthAxesX / 127)
        ' Eight vertical divisions, drawn as nine horizontal lines by the second loop.
        yPerDiv = LengthAxesY / 8
        ScopeBottomLine = m_Border + m_LegendHeight
        ' With ContentX or ContentY still 0, the Bitmap constructor throws, and the callers' Try
        ' blocks absorb the exception.
        m_MyImage = New Bitmap(ContentX, ContentY)
        g = Graphics.FromImage(m_MyImage)
        g.Clear(Color.Black)

        'Display Xi-Achse
        For i = 0 To Int(127 / 20)
            TickPnts(0) = New PointF(m_Border + i * xPerDiv, ScopeBottomLine + LengthAxesY)
            TickPnts(1) = New PointF(m_Border + i * xPerDiv, ScopeBottomLine)
            g.DrawLines(Pen1Scala, TickPnts)
        Next i
        For i = 0 To 8
            TickPnts(0) = New PointF(m_Border, ((ScopeBottomLine + LengthAxesY)) - i * yPerDiv)
            TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY) - i * yPerDiv)
            g.DrawLines(Pen1Scala, TickPnts)
        Next i

        ' A signed channel's zero line sits four divisions up (mid-grid) and an unsigned one's on
        ' the grid's lower edge. A 1-pixel segment drawn with the arrow-capped pen marks its right
        ' end.
        If bCh1Analog Then
            If bCh1Signed Then
                TickPnts(0) = New PointF(m_Border, ((ScopeBottomLine + LengthAxesY)) - (4 * yPerDiv))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv))
            Else
                TickPnts(0) = New PointF(m_Border, (ScopeBottomLine + LengthAxesY))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY))
            End If
            g.DrawLines(bPen1, TickPnts)
            If bCh1Signed Then
                TickPnts(0) = New PointF(m_Border + LengthAxesX - 1, (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv))
            Else
                TickPnts(0) = New PointF(m_Border + LengthAxesX - 1, (ScopeBottomLine + LengthAxesY))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY))
            End If
            g.DrawLines(Pen2Scala, TickPnts)
            If bCh1Signed Then
                g.DrawString("0", MyFont, TextBrush(1), m_Border - 15, (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv) - (0.5 * MyFont.GetHeight))
            Else
                g.DrawString("0", MyFont, TextBrush(1), m_Border - 15, (ScopeBottomLine + LengthAxesY) - (0.5 * MyFont.GetHeight))
            End If
        End If

        ' Same as channel 1 but in magenta; the "0" label is placed 10 px further left than
        ' channel 1's.
        If bCh2Analog Then
            If bCh2Signed Then
                TickPnts(0) = New PointF(m_Border, ((ScopeBottomLine + LengthAxesY)) - (4 * yPerDiv))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv))
            Else
                TickPnts(0) = New PointF(m_Border, (ScopeBottomLine + LengthAxesY))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY))
            End If
            g.DrawLines(bPen1, TickPnts)
            If bCh2Signed Then
                TickPnts(0) = New PointF(m_Border + LengthAxesX - 1, (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv))
            Else
                TickPnts(0) = New PointF(m_Border + LengthAxesX - 1, (ScopeBottomLine + LengthAxesY))
                TickPnts(1) = New PointF(m_Border + LengthAxesX, (ScopeBottomLine + LengthAxesY))
            End If
            g.DrawLines(Pen2Scala, TickPnts)
            If bCh2Signed Then
                g.DrawString("0", MyFont, TextBrush(2), (m_Border - 25), (ScopeBottomLine + LengthAxesY) - (4 * yPerDiv) - (0.5 * Me.Font.GetHeight()))
            Else
                g.DrawString("0", MyFont, TextBrush(2), (m_Border - 25), (ScopeBottomLine + LengthAxesY) - (0.5 * MyFont.GetHeight))
            End If
        End If

        ' The vertical axis, with its arrowhead at the grid top, is drawn once if either channel
        ' is analog.
        If bAnyAnalog Then

            TickPnts(0) = New PointF(m_Border, ScopeBottomLine + LengthAxesY)
            TickPnts(1) = New PointF(m_Border, ScopeBottomLine)
            g.DrawLines(bPen1, TickPnts)
            TickPnts(0) = New PointF(m_Border, ScopeBottomLine + 1)
            TickPnts(1) = New PointF(m_Border, ScopeBottomLine)
            g.DrawLines(Pen2Scala, TickPnts)
        End If

        'Draw Signals
        If bCh1Analog Then
            CreatePoints(m_Channel1Data, SignalPoints, bCh1Signed)
            g.DrawLines(Pen2Ch1, SignalPoints)
        Else
            ' Bit lanes: each of bits 0..7 gets a step trace. Its number is drawn right of the
            ' last point, just above the lane baseline that CreatePntAnalyser returns.
            For i = 0 To 7
                LaneBaseLine = CreatePntAnalyser(m_Channel1Data, SignalPointsAnalyser, True, i)
                g.DrawLines(Pen2Ch1, SignalPointsAnalyser)
                g.DrawString(i.ToString, MyFont, TextBrush(1), SignalPointsAnalyser(255).X + 2, LaneBaseLine - MyFont.GetHeight)
            Next
        End If

        If bCh2Analog Then
            CreatePoints(m_Channel2Data, SignalPoints, bCh2Signed)
            g.DrawLines(Pen2Ch2, SignalPoints)
        Else
            For i = 0 To 7
                ' Ch12 = False puts channel 2's lanes in the lower half of the grid.
                LaneBaseLine = CreatePntAnalyser(m_Channel2Data, SignalPointsAnalyser, False, i)
                g.DrawLines(Pen2Ch2, SignalPointsAnalyser)
                g.DrawString(i.ToString, MyFont, TextBrush(2), SignalPointsAnalyser(255).X + 2, LaneBaseLine - MyFont.GetHeight)
            Next
        End If

        g.DrawString("Ch 1 :" & m_sSignal1Name, MyFont, TextBrush(1), 5, MyFont.GetHeight)
        g.DrawString("Ch 2 :" & m_sSignal2Name, MyFont, TextBrush(2), 5, 2 * MyFont.GetHeight + 3)

        If m_bAutoState Then
            g.DrawString("AUTO TRIGGER", MyFont, TextBrush(3), ContentX - (12 * Me.Font.Size), (ContentY - (1.5 * Me.Font.GetHeight)))
        End If

        If m_b16BitMode Then
            sMode = " [16 Bits] "
        Else
            sMode = " [8 Bits] "
        End If

        g.DrawString("Time Base : " & m_sTimeBase & ",   " & "Inc/Div : " & m_iIncPerDiv.ToString("0") & sMode, MyFont, TextBrush(4), 5, 3 * MyFont.GetHeight + 6)

        ' In auto mode the T sits at the grid's left edge. Otherwise a delay below 1 shifts it
        ' right by -delay divisions: delay -2 gives offset 2, about 104 px at xPerDiv ≈ 52. Any
        ' delay of 1 or more gives -0.25, a quarter division left of the edge.
        If m_bTriggerVisible = True Then
            If Not m_bAutoState Then
                If (m_iTriggerDelay < 1) Then
                    dTriggerOffset = 0 - m_iTriggerDelay
                Else
                    dTriggerOffset = -0.25
                End If
            Else
                dTriggerOffset = 0
            End If

            g.DrawString("T", MyFont, TextBrush(4), (m_Border - 5) + (dTriggerOffset * xPerDiv), ContentY - (2.0 * MyFont.GetHeight))
        End If
        ' Only the Graphics, pens and brushes are disposed; m_MyImage stays in use as the
        ' background.
        g.Dispose()
        For Each p As Pen In New Pen() {bPen1, Pen1Scala, Pen2Scala, Pen2Ch1, Pen2Ch2, Cursorpen}
            p.Dispose()
        Next
        For i = 1 To 4
            TextBrush(i).Dispose()
        Next

    End Sub
    ''' <summary>
    ''' Spreads the 128 samples evenly across the grid, scales y by m_iIncPerDiv, and clamps y into
    ''' the grid. With LengthAxesY = 160 and 32 inc/div, signed 127 maps to 80 + 80 - 80 = 80 (top
    ''' edge) and signed -127 to 240 (bottom). Unsigned 255 maps to 80 and 0 maps to 240. Values
    ''' beyond full scale are held at the nearer edge.
    ''' </summary>
    Private Sub CreatePoints(ByVal Value() As Integer, ByRef PointArray() As PointF, ByVal isSigned As Boolean)
        Dim j As Integer
        Dim ScopeBottomLine As Integer
        Dim Xpnt, YPnt As Single

        ScopeBottomLine = m_Border + m_LegendHeight

        For j = 0 To 127

            Xpnt = m_Border + ((j * LengthAxesX) / 127)

            If isSigned Then
                YPnt = ScopeBottomLine + (LengthAxesY / 2) - ((Value(j) * LengthAxesY / 2) / ((4 * m_iIncPerDiv) - 1))

            Else
                YPnt = ScopeBottomLine + (LengthAxesY) - ((Value(j) * LengthAxesY) / ((8 * m_iIncPerDiv) - 1))

            End If
            If (YPnt < ScopeBottomLine) Then
                YPnt = ScopeBottomLine
            End If

            If (YPnt > (ScopeBottomLine + LengthAxesY)) Then
                YPnt = (ScopeBottomLine + LengthAxesY)
            End If
            PointArray(j) = New PointF(Xpnt, YPnt)
        Next j

    End Sub

    ''' <summary>
    ''' Turns one bit into a step trace. Sample k becomes a horizontal segment from its x to one
    ''' pixel before the next sample's x, raised by 0.75 font height when the bit is set, so 256
    ''' points cover 128 samples. Lanes are LengthAxesY/18 apart: channel 1 stacks upward from
    ''' mid-grid and channel 2 upward from the bottom. The function returns the lane baseline; with
    ''' LengthAxesY = 180, Ch1 bit 0 sits at 80 + 90 - 10 = 160.
    ''' </summary>
    Private Function CreatePntAnalyser(ByVal Value() As Integer, ByRef PointArray() As PointF, ByVal Ch12 As Boolean, ByVal BitNr As Integer) As Single
        Dim X0, X1, Y1 As Single
        Dim k As Integer
        Dim ScopeBottomLine As Integer
        Dim iActValue As Integer
        Dim MyFont As Font

        ScopeBottomLine = m_Border + m_LegendHeight
        MyFont = LB_Hold.Font

        For k = 0 To 127

            X0 = m_Border + ((k * LengthAxesX) / 127)
            X1 = m_Border + (((k + 1) * LengthAxesX) / 127) - 1

            ' 2 ^ BitNr masks the single bit for BitNr 0..7.
            If (Value(k) And (2 ^ BitNr)) <> 0 Then
                iActValue = 1
            Else
                iActValue = 0
            End If

            If Ch12 Then
                Y1 = ScopeBottomLine + (LengthAxesY / 2) - ((BitNr + 1) * (LengthAxesY / 18)) - (iActValue * (MyFont.GetHeight * 0.75))
                CreatePntAnalyser = ScopeBottomLine + (LengthAxesY / 2) - (((BitNr + 1) * (LengthAxesY / 18)))
            Else
                Y1 = (ScopeBottomLine + LengthAxesY - ((BitNr + 1) * (LengthAxesY / 18))) - (iActValue * (MyFont.GetHeight * 0.75))
                CreatePntAnalyser = ScopeBottomLine + LengthAxesY - ((BitNr + 1) * (LengthAxesY / 18))
            End If

            If (Y1 < ScopeBottomLine) Then
                Y1 = ScopeBottomLine
            End If

            If (Y1 > (ScopeBottomLine + LengthAxesY)) Then
                Y1 = (ScopeBottomLine + LengthAxesY)
            End If

            PointArray(2 * k) = New PointF(X0, Y1)
            PointArray(2 * k + 1) = New PointF(X1, Y1)

        Next k

    End Function
    ''' <summary>
    ''' Accepts only 128-sample arrays and copies them into the stored channel data before drawing.
    ''' Later redraws therefore show these samples even if this draw fails. Returns False on a
    ''' length mismatch or a drawing exception.
    ''' </summary>
    Private Function PlotScope(ByVal Ch1() As Integer, ByVal Ch2() As Integer, ByVal Ch1_Type As C_Dictionary.E_DataType, ByVal Ch2_Type As C_Dictionary.E_DataType) As Boolean
        Dim i As Integer

        If Ch1.Length <> 128 Or Ch2.Length <> 128 Then
            PlotScope = False
            Exit Function
        End If

        For i = 0 To 127
            m_Channel1Data(i) = Ch1(i)
            m_Channel2Data(i) = Ch2(i)
        Next


        Try
            DrawBitMap(Ch1_Type, Ch2_Type)
            Me.BackgroundImage = m_MyImage
        Catch ex As Exception
            PlotScope = False
            Exit Function
        End Try
        PlotScope = True
    End Function


    ''' <summary>
    ''' Each TotalData(1..64) word is formatted by dic.Int2Hex with width 32 and split into four
    ''' two-digit byte fields. Bytes 1 and 3 go to Ch1 at 2(i-1) and 2(i-1)+1, and bytes 2 and 4 go
    ''' to Ch2 at the same positions. For a signed channel, each byte passes through dic.Unsign2Sign
    ''' with width 8. sHex needs at least eight characters, or Substring throws.
    ''' </summary>
    Private Sub DataAcquisition8(ByVal TotalData() As Integer, ByRef Signal1() As Integer, ByRef Signal2() As Integer, ByVal Ch1Signed As Boolean, ByVal Ch2Signed As Boolean)
        Dim i As Integer
        Dim iValue As Integer
        Dim sHex As String
        For i = 1 To 64
            dic.Int2Hex(32, TotalData(i), sHex)
            iValue = CInt("&h" & sHex.Substring(0, 2))
            If Ch1Signed Then
                iValue = dic.Unsign2Sign(8, iValue)
            End If
            Signal1(((i - 1) * 2)) = iValue
            iValue = CInt("&h" & sHex.Substring(2, 2))
            If Ch2Signed Then
                iValue = dic.Unsign2Sign(8, iValue)
            End If
            Signal2(((i - 1) * 2)) = iValue
            iValue = CInt("&h" & sHex.Substring(4, 2))
            If Ch1Signed Then
                iValue = dic.Unsign2Sign(8, iValue)
            End If
            Signal1(((i - 1) * 2) + 1) = iValue
            iValue = CInt("&h" & sHex.Substring(6, 2))
            If Ch2Signed Then
                iValue = dic.Unsign2Sign(8, iValue)
            End If
            Signal2(((i - 1) * 2) + 1) = iValue
        Next
    End Sub
    ''' <summary>
    ''' The 16-bit variant splits each word into two four-digit fields, the first for the even and
    ''' the second for the odd sample index, and copies both into the two channels. On a length
    ''' mismatch it returns early, so the caller's freshly created arrays stay all zero.
    ''' </summary>
    Private Sub DataAcquisition16(ByVal TotalData() As Integer, ByRef Signal1() As Integer, ByRef Signal2() As Integer, ByVal Ch1Signed As Boolean)
        Dim i As Integer
        Dim iValue As Integer
        Dim sHex As String

        If TotalData.Length <> 65 Then Exit Sub

        If (Signal1.Length <> 128) Or (Signal2.Length <> 128) Then Exit Sub

        For i = 1 To 64
            dic.Int2Hex(32, TotalData(i), sHex)
            iValue = CInt("&h" & sHex.Substring(0, 4))
            If Ch1Signed Then
                iValue = dic.Unsign2Sign(16, iValue)
            End If
            Signal1(((i - 1) * 2)) = iValue
            Signal2(((i - 1) * 2)) = iValue
            iValue = CInt("&h" & sHex.Substring(4, 4))
            If Ch1Signed Then
                iValue = dic.Unsign2Sign(16, iValue)
            End If
            Signal1(((i - 1) * 2) + 1) = iValue
            Signal2(((i - 1) * 2) + 1) = iValue
        Next
    End Sub

    ''' <summary>
    ''' Returns new 128-element copies of the stored samples, so changing them does not alter the
    ''' plotted data.
    ''' </summary>
    Public Sub GetPlottedData(ByRef Ch1() As Integer, ByRef Ch2() As Integer)
        Dim i As Integer
        ReDim Ch1(127)
        ReDim Ch2(127)

        For i = 0 To 127
            Ch1(i) = m_Channel1Data(i)
            Ch2(i) = m_Channel2Data(i)
        Next
    End Sub

    ''' <summary>
    ''' Fills both arrays with a two-period sine and cosine of amplitude 127. Flag toggles on every
    ''' call and shifts the phase by about pi, so successive calls invert the curves.
    ''' </summary>
    Private Sub TestSinusSignal(ByRef Signal1() As Integer, ByRef Signal2() As Integer)
        Dim i As Integer
        If (Signal1.Length <> 128) Or (Signal2.Length <> 128) Then Exit Sub

        If Flag = 0 Then
            Flag = 1
        Else
            Flag = 0
        End If
        For i = 0 To 127
            Signal1(i) = CInt(127 * Math.Sin(4 * (Flag * 3.1416 / 4 + 3.1416 * i / 127)))
            Signal2(i) = CInt(127 * Math.Cos(4 * (Flag * 3.1416 / 4 + 3.1416 * i / 127)))

        Next
    End Sub

#End Region
End Class
