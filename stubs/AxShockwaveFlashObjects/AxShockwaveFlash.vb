''' <summary>
''' Stand-in for the Shockwave Flash ActiveX control's interop wrapper. There is no COM and no Flash
''' player under Mono, so this plain control only keeps what the program sets and paints it as
''' text: the movie's link, its quality, scale, align, menu and zoom. It fetches and plays nothing.
''' </summary>
Public Class AxShockwaveFlash
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Private MovieValue As String = ""
    Private QualityValue As String = "High"
    Private ScaleValue As String = "ShowAll"
    Private AlignValue As String = ""
    Private MenuValue As Boolean = True
    Private ZoomValue As Integer = 100

    Public Property Playing As Boolean
    Public Property [Loop] As Boolean = True
    Public Property OcxState As AxHost.State

    Public Sub New()
        SetStyle(ControlStyles.Selectable Or ControlStyles.ResizeRedraw, True)
        BackColor = Color.Black
        ForeColor = Color.White
    End Sub

    ''' <summary>Setting the link starts the movie playing.</summary>
    Public Property Movie As String
        Get
            Return MovieValue
        End Get
        Set(value As String)
            MovieValue = value
            Playing = True
            Invalidate()
        End Set
    End Property

    Public Property Quality2 As String
        Get
            Return QualityValue
        End Get
        Set(value As String)
            QualityValue = value
            Invalidate()
        End Set
    End Property

    Public Property CtlScale As String
        Get
            Return ScaleValue
        End Get
        Set(value As String)
            ScaleValue = value
            Invalidate()
        End Set
    End Property

    Public Property SAlign As String
        Get
            Return AlignValue
        End Get
        Set(value As String)
            AlignValue = value
            Invalidate()
        End Set
    End Property

    Public Property Menu As Boolean
        Get
            Return MenuValue
        End Get
        Set(value As Boolean)
            MenuValue = value
            Invalidate()
        End Set
    End Property

    Public Sub StopPlay()
        Playing = False
        Invalidate()
    End Sub

    ''' <summary>Zoom(0) resets the zoom; any other factor is a percentage of the current zoom.</summary>
    Public Sub Zoom(factor As Integer)
        ZoomValue = If(factor = 0, 100, ZoomValue * factor \ 100)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using brush As New SolidBrush(ForeColor)
            e.Graphics.DrawString("Movie: " & MovieValue & vbCrLf & "Quality: " & QualityValue & vbCrLf & "Scale: " & ScaleValue &
                                  vbCrLf & "Align: " & AlignValue & vbCrLf & "Menu: " & MenuValue & vbCrLf & "Zoom: " & ZoomValue & "%" &
                                  vbCrLf & If(Playing, "Playing", "Stopped"), Font, brush, 8, 8)
        End Using
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
