' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), a COM host program that
' can't be had here. It keeps what it is told and prints each call as one line on standard
' output; it opens no stream and plays no sound.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxWMPLib

  Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements ISupportInitialize

    Private _URL As String

    Public ReadOnly Property settings As New WMPSettings()
    Public ReadOnly Property Ctlcontrols As New WMPControls()
    Public Property OcxState As AxHost.State

    Public Property URL As String
      Get
        Return _URL
      End Get
      Set(value As String)
        _URL = value
        Console.WriteLine("URL " & value)
      End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  Public Class WMPSettings
    Private _volume As Integer

    Public Property volume As Integer
      Get
        Return _volume
      End Get
      Set(value As Integer)
        _volume = value
        Console.WriteLine("volume " & value)
      End Set
    End Property
  End Class

  Public Class WMPControls
    Public Sub play()
      Console.WriteLine("play")
    End Sub

    Public Sub pause()
      Console.WriteLine("pause")
    End Sub

    Public Sub [stop]()
      Console.WriteLine("stop")
    End Sub
  End Class

End Namespace
