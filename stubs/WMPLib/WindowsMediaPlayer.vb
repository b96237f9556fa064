' Stand-in for Windows Media Player's COM control (AxWMPLib.AxWindowsMediaPlayer and the
' WMPLib playlist and media types), which cannot be had off Windows. There is no audio device
' here: the control keeps the playlist it is handed, with its items, and plays nothing.
Namespace WMPLib
    Public Interface IWMPMedia
        ReadOnly Property sourceURL As String
    End Interface

    Public Interface IWMPPlaylist
        ReadOnly Property count As Integer
        ReadOnly Property Item(ByVal index As Integer) As IWMPMedia
        Sub appendItem(ByVal media As IWMPMedia)
    End Interface

    Friend Class Media
        Implements IWMPMedia
        Private ReadOnly url As String
        Public Sub New(ByVal url As String)
            Me.url = url
        End Sub
        Public ReadOnly Property sourceURL As String Implements IWMPMedia.sourceURL
            Get
                Return url
            End Get
        End Property
    End Class

    Friend Class Playlist
        Implements IWMPPlaylist
        Private ReadOnly items As New System.Collections.Generic.List(Of IWMPMedia)
        Public ReadOnly Property count As Integer Implements IWMPPlaylist.count
            Get
                Return items.Count
            End Get
        End Property
        Public ReadOnly Property Item(ByVal index As Integer) As IWMPMedia Implements IWMPPlaylist.Item
            Get
                Return items(index)
            End Get
        End Property
        Public Sub appendItem(ByVal media As IWMPMedia) Implements IWMPPlaylist.appendItem
            items.Add(media)
        End Sub
    End Class
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public Property currentPlaylist As WMPLib.IWMPPlaylist

        ''' <summary>
        ''' Both arguments are ignored here, so the playlist gets no name and loads nothing from the
        ''' URL; the real player names the new playlist after the first argument.
        ''' </summary>
        Public Function newPlaylist(ByVal name As String, ByVal url As String) As WMPLib.IWMPPlaylist
            Return New WMPLib.Playlist()
        End Function

        Public Function newMedia(ByVal url As String) As WMPLib.IWMPMedia
            Return New WMPLib.Media(url)
        End Function

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
