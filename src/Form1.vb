Imports System.Diagnostics.Eventing.Reader
Imports System.IO

Public Class Form1
  ''' <summary>
  ''' Last level chosen on the slider. Mute leaves it untouched so unmute can restore it: at 45,
  ''' mute sets 0 and unmute brings back 45.
  ''' </summary>
  Dim Volume As Integer = 80
  Dim TheURL As String = "https://www.stream-station.example/"

  ''' <summary>
  ''' Puts the remembered level back on the slider, label and player, then swaps which mute button
  ''' is shown.
  ''' </summary>
  Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
    ' UNMUTE
    TrackBar1.Value = Volume
    Label1.Text = "Volume: " & TrackBar1.Value & "%"
    AxWindowsMediaPlayer2.settings.volume = TrackBar1.Value
    ' Only one of Button3 and Button5 is visible at a time, so the pair acts as one toggle.
    Button5.Visible = False
    Button3.Visible = True
  End Sub


  ''' <summary>
  ''' Sets the starting level of 80 on the slider, Volume and player before the stream address is
  ''' assigned.
  ''' </summary>
  Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    TrackBar1.Value = 80
    Volume = TrackBar1.Value
    Label1.Text = "Volume: " & TrackBar1.Value & "%"
    AxWindowsMediaPlayer2.settings.volume = TrackBar1.Value
    AxWindowsMediaPlayer2.URL = "https://streaming.live365.com/a45570"
  End Sub

  Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
    Label1.Text = "Volume: " & TrackBar1.Value & "%"
    ' Scrolling also updates Volume, so unmute restores whatever level the slider last held.
    Volume = TrackBar1.Value
    AxWindowsMediaPlayer2.settings.volume = Volume
  End Sub

  ''' <summary>
  ''' Drops the slider and player to 0 without touching Volume.
  ''' </summary>
  Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
    'MUTE
    TrackBar1.Value = 0
    Label1.Text = "Volume: " & TrackBar1.Value & "%"
    AxWindowsMediaPlayer2.settings.volume = TrackBar1.Value
    Button3.Visible = False
    Button5.Visible = True
  End Sub

  Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
    ' PAUSE
    AxWindowsMediaPlayer2.Ctlcontrols.pause()
  End Sub

  Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
    'Play
    AxWindowsMediaPlayer2.Ctlcontrols.play()
  End Sub

  Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
    'STOP
    AxWindowsMediaPlayer2.Ctlcontrols.stop()

  End Sub

  Private Sub OpenWebSite()
    Dim psi As System.Diagnostics.ProcessStartInfo
    psi = New System.Diagnostics.ProcessStartInfo
    psi.FileName = TheURL
    ' Shell execution lets the system open the address in the default browser rather than running
    ' it as a program.
    psi.UseShellExecute = True
    System.Diagnostics.Process.Start(psi)
  End Sub

  ''' <summary>
  ''' The picture and Label2 both open the same site.
  ''' </summary>
  Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
    OpenWebSite()
  End Sub

  Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
    OpenWebSite()
  End Sub
End Class
