' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which needs COM and Windows.
' It keeps only what the player form uses: setting URL loads that address as the current media
' and raises MediaChange; the media's title comes from its address. It paints the title on its
' face and plays no sound.

Public Class _WMPOCXEvents_MediaChangeEvent
End Class

Public Delegate Sub _WMPOCXEvents_MediaChangeEventHandler(ByVal sender As Object, ByVal e As _WMPOCXEvents_MediaChangeEvent)

''' <summary>The media loaded from one address.</summary>
Public Class Media
    Private ReadOnly address As String

    Public Sub New(ByVal address As String)
        Me.address = address
    End Sub

    ''' <summary>
    ''' "Title" is the last segment of the address without its extension, unescaped, as the
    ''' player gives for media without tags. Any other attribute is unknown here: "".
    ''' </summary>
    Public Function getItemInfo(ByVal name As String) As String
        If name <> "Title" Then Return ""
        Dim title As String = address.Split("?"c, "#"c)(0)
        title = title.Substring(title.LastIndexOfAny(New Char() {"/"c, "\"c}) + 1)
        If title.LastIndexOf("."c) > 0 Then title = title.Substring(0, title.LastIndexOf("."c))
        Return Uri.UnescapeDataString(title)
    End Function
End Class

Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Private media As Media
    Private address As String = ""

    Public Event MediaChange As _WMPOCXEvents_MediaChangeEventHandler

    Public Sub New()
        BackColor = Color.Black
        ForeColor = Color.Lime
        SetStyle(ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property OcxState As AxHost.State

    Public Property URL As String
        Get
            Return address
        End Get
        Set(ByVal value As String)
            address = value
            media = New Media(value)
            Invalidate()
            RaiseEvent MediaChange(Me, New _WMPOCXEvents_MediaChangeEvent())
        End Set
    End Property

    ''' <summary>Nothing until an address is loaded.</summary>
    Public ReadOnly Property currentMedia As Media
        Get
            Return media
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If media IsNot Nothing Then
            TextRenderer.DrawText(e.Graphics, media.getItemInfo("Title"), Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.WordBreak)
        End If
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
