Imports System.IO
Imports System.Reflection

' Drives the real Form1, with the AxWMPLib stand-in, the way a user does; what the player was
' told is read from the stand-in's lines on standard output.
Public Class Form1Tests
  Implements IDisposable

  ''' <summary>
  ''' Every line the player classes print goes here; tests clear its buffer to see only the lines
  ''' from one action.
  ''' </summary>
  ReadOnly Player As New StringWriter()
  ReadOnly StdOut As TextWriter = Console.Out
  ReadOnly Form As New Form1()

  Public Sub New()
    ' Redirecting before Show means whatever the form tells the player while it opens is captured,
    ' which the startup test checks.
    Console.SetOut(Player)
    Form.Show()
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    Form.Dispose()
    ' Restores the console saved at construction so later output is not swallowed.
    Console.SetOut(StdOut)
  End Sub

  Function Ctl(Of T As Control)(name As String) As T
    ' Searches nested containers too; index 0 throws when no control has that name.
    Return CType(Form.Controls.Find(name, True)(0), T)
  End Function

  ''' <summary>Clicks a button and returns the lines the player was told by that click.</summary>
  Function Click(name As String) As String
    ' Clearing first leaves only this click's lines in the result.
    Player.GetStringBuilder().Clear()
    Ctl(Of Button)(name).PerformClick()
    Return Player.ToString().Trim()
  End Function

  Sub MoveSlider(level As Integer)
    Dim bar = Ctl(Of TrackBar)("TrackBar1")
    bar.Value = level
    ' Setting Value alone does not raise Scroll, so the protected OnScroll is invoked by
    ' reflection to fire it as a user drag would.
    GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
  End Sub

  Sub AssertLevel(level As Integer)
    Assert.Equal(level, Ctl(Of TrackBar)("TrackBar1").Value)
    ' For example, level 35 expects the label to read "Volume: 35%".
    Assert.Equal("Volume: " & level & "%", Ctl(Of Label)("Label1").Text)
  End Sub

  <Fact>
  Sub StartSetsVolumeBeforeOpeningTheStream()
    AssertLevel(80)
    Assert.Equal("volume 80" & Environment.NewLine & "URL https://streaming.live365.com/a45570", Player.ToString().Trim())
  End Sub

  <Theory>
  <InlineData("Button1", "play")>
  <InlineData("Button2", "pause")>
  <InlineData("Button4", "stop")>
  Sub TransportButtonsTellThePlayer(button As String, told As String)
    Assert.Equal(told, Click(button))
  End Sub

  <Fact>
  Sub MovingTheSliderSetsLabelAndPlayer()
    Player.GetStringBuilder().Clear()
    MoveSlider(35)
    AssertLevel(35)
    Assert.Equal("volume 35", Player.ToString().Trim())
  End Sub

  <Fact>
  Sub MuteSilencesAndShowsUnmute()
    Assert.Equal("volume 0", Click("Button3"))
    AssertLevel(0)
    Assert.False(Ctl(Of Button)("Button3").Visible)
    Assert.True(Ctl(Of Button)("Button5").Visible)
  End Sub

  <Fact>
  Sub UnmuteRestoresTheLevelFromBeforeMuting()
    MoveSlider(35)
    Click("Button3")
    ' The slider reads 0 after muting, so 35 can only come from a level kept before the mute.
    Assert.Equal("volume 35", Click("Button5"))
    AssertLevel(35)
    Assert.True(Ctl(Of Button)("Button3").Visible)
    Assert.False(Ctl(Of Button)("Button5").Visible)
  End Sub
End Class
