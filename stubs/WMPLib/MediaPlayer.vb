' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer with its
' PlayStateChange event arguments, and WMPLib.IWMPControls). There is no COM here, and a video
' player is a renderer that is not rebuilt: this control decodes no video. It keeps the URL, the
' play state and a running clock for the position, raises PlayStateChange on play, pause and stop,
' and shows the file name, the state and the position on its surface. A click on the surface
' plays or pauses, as the player's own play button would.
' Only the members the program uses are here.

Imports System.ComponentModel

Namespace AxWMPLib

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        ' Play states: 1 stopped, 2 paused, 3 playing.
        Public newState As Integer

        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

        Private sURL As String = ""
        Private iState As Integer = 1
        Private ReadOnly oClock As New Stopwatch
        Private WithEvents oRepaint As New System.Windows.Forms.Timer With {.Interval = 250}
        Private ReadOnly oControls As WMPLib.IWMPControls

        Public Sub New()
            oControls = New Steuerung(Me)
            BackColor = Color.Black
            ForeColor = Color.White
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ' The control's saved settings from the form's resources: kept, not used.
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState As AxHost.State

        ' The file to play; "" unloads it. A new URL stops playback and starts again at 00:00.
        Public Property URL As String
            Get
                Return sURL
            End Get
            Set(ByVal value As String)
                SetzeZustand(1)
                sURL = If(value, "")
                Invalidate()
            End Set
        End Property

        ' The state in the German player's words.
        <Browsable(False)>
        Public ReadOnly Property status As String
            Get
                Select Case iState
                    Case 3 : Return "Wiedergabe"
                    Case 2 : Return "Angehalten"
                    Case Else : Return "Beendet"
                End Select
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return oControls
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Position of the clock as "mm:ss".
        Friend ReadOnly Property Position As String
            Get
                Dim iSekunden As Long = CLng(Math.Floor(oClock.Elapsed.TotalSeconds))
                Return (iSekunden \ 60).ToString("00") & ":" & (iSekunden Mod 60).ToString("00")
            End Get
        End Property

        ' 1 stop (clock back to 00:00), 2 pause (only while playing), 3 play. Nothing plays without a URL.
        Friend Sub SetzeZustand(ByVal iNeu As Integer)
            If iNeu = 3 And sURL = "" Then Exit Sub
            If iNeu = 2 And iState <> 3 Then Exit Sub
            If iNeu = 1 Then oClock.Reset()
            If iNeu = 2 Then oClock.Stop()
            If iNeu = 3 Then oClock.Start()
            oRepaint.Enabled = (iNeu = 3)
            Invalidate()
            If iNeu <> iState Then
                iState = iNeu
                RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(iNeu))
            End If
        End Sub

        Private Sub oRepaint_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles oRepaint.Tick
            Invalidate()
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            SetzeZustand(If(iState = 3, 2, 3))
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If sURL = "" Then Exit Sub
            Dim sText As String = IO.Path.GetFileName(sURL) & vbCrLf & status & "  " & Position
            Using oPinsel As New SolidBrush(ForeColor)
                Using oFormat As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    e.Graphics.DrawString(sText, Font, oPinsel, ClientRectangle, oFormat)
                End Using
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then oRepaint.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Private Class Steuerung
            Implements WMPLib.IWMPControls

            Private ReadOnly oPlayer As AxWindowsMediaPlayer

            Public Sub New(ByVal oPlayer As AxWindowsMediaPlayer)
                Me.oPlayer = oPlayer
            End Sub

            Public Sub play() Implements WMPLib.IWMPControls.play
                oPlayer.SetzeZustand(3)
            End Sub

            Public Sub pause() Implements WMPLib.IWMPControls.pause
                oPlayer.SetzeZustand(2)
            End Sub

            Public Sub [stop]() Implements WMPLib.IWMPControls.stop
                oPlayer.SetzeZustand(1)
            End Sub

            Public ReadOnly Property currentPositionString As String Implements WMPLib.IWMPControls.currentPositionString
                Get
                    Return oPlayer.Position
                End Get
            End Property
        End Class

    End Class

End Namespace

Namespace WMPLib

    Public Interface IWMPControls
        Sub play()
        Sub pause()
        Sub [stop]()
        ReadOnly Property currentPositionString As String
    End Interface

End Namespace
