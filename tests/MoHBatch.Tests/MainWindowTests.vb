Imports System.Diagnostics
Imports System.IO
Imports Xunit

' Each test starts the built program under Mono, in the display that the README's test command
' gives, and drives its windows with xdotool.
Public Class MainWindowTests
  Implements IDisposable

  ''' <summary>
  ''' xUnit builds a new instance for each test, so every test gets its own empty temporary folder
  ''' and batch path, and Dispose deletes both.
  ''' </summary>
  Private ReadOnly folder As String = Directory.CreateTempSubdirectory().FullName
  Private ReadOnly bat As String = Path.Combine(folder, "start.bat")
  Private ReadOnly app As Process
  Private ReadOnly window As String

  ''' <summary>
  ''' Starts the program under mono from a path relative to the test output folder, then blocks
  ''' until a window titled exactly "main" shows; Click needs its id.
  ''' </summary>
  Public Sub New()
    Dim info As New ProcessStartInfo("mono")
    info.ArgumentList.Add(Path.Combine(AppContext.BaseDirectory, "../../../../../src/bin/Debug/net48/MoHBatch.exe"))
    app = Process.Start(info)
    window = WaitFor("^main$")
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ' The program may already be gone, as after the Exit menu test.
    If Not app.HasExited Then app.Kill()
    Directory.Delete(folder, True)
  End Sub

  Private Shared Function Xdo(ParamArray args() As String) As String
    ' timeout ends any xdotool call that hangs after ten seconds, so one stuck call cannot stall
    ' the whole run.
    Dim info As New ProcessStartInfo("timeout") With {.RedirectStandardOutput = True}
    info.ArgumentList.Add("10")
    info.ArgumentList.Add("xdotool")
    For Each arg In args
      info.ArgumentList.Add(arg)
    Next
    Using p = Process.Start(info)
      ' Reading all output before WaitForExit keeps a full pipe from blocking both processes.
      Dim output = p.StandardOutput.ReadToEnd()
      p.WaitForExit()
      ' Gives the GUI time to react before the next xdotool call.
      Threading.Thread.Sleep(300)
      Return output.Trim()
    End Using
  End Function

  ''' <summary>Waits up to ten seconds for a visible window whose title matches and returns its id.</summary>
  Private Shared Function WaitFor(title As String) As String
    Dim found = ""
    ' Each attempt costs the search plus Xdo's 300 ms pause, which adds up to the ten seconds over
    ' 30 tries.
    For attempt = 1 To 30
      found = Xdo("search", "--onlyvisible", "--name", title)
      If found <> "" Then Exit For
    Next
    Assert.True(found <> "", "no window " & title)
    ' Several matches come back one id per line; only the first is used.
    Return found.Split(ControlChars.Lf)(0)
  End Function

  Private Shared Function Shown(title As String) As Boolean
    ' The pause gives a closing window time to vanish, so a False result means it really closed.
    Threading.Thread.Sleep(1000)
    Return Xdo("search", "--onlyvisible", "--name", title) <> ""
  End Function

  ''' <summary>Clicks the main window at a point given in the designer's coordinates.</summary>
  Private Sub Click(x As Integer, y As Integer)
    Dim size = Xdo("getwindowgeometry", "--shell", window).Split(ControlChars.Lf)
    ' The --shell output lists WINDOW, X, Y, WIDTH and HEIGHT lines, so items 3 and 4 lose their
    ' "WIDTH=" and "HEIGHT=" prefixes.
    Dim width = CInt(size(3).Substring(6)), height = CInt(size(4).Substring(7))
    ' Scales from the 568 by 338 designer size: in a window 1136 wide, x 168 becomes 336.
    Xdo("mousemove", "--window", window, CStr(x * width \ 568), CStr(y * height \ 338), "click", "1")
  End Sub

  Private Sub Fill(game As String, config As String)
    Click(168, 99)
    Xdo("type", game)
    Click(168, 126)
    Xdo("type", config)
  End Sub

  ''' <summary>Presses Create, saves to bat and returns what the file holds once compile shows.</summary>
  Private Function Create() As String
    Click(276, 164)
    WaitFor("^Make sure")
    Xdo("key", "Return")
    WaitFor("^Save As$")
    Dim replacing = File.Exists(bat)
    Xdo("type", bat)
    Xdo("key", "Return")
    ' Both statements after Then run only when replacing.
    If replacing Then WaitFor("^Save$") : Xdo("key", "Return")
    WaitFor("^Batch file created$")
    Return File.ReadAllText(bat)
  End Function

  Private Shared Function Expected(game As String, config As String) As String
    Return "@echo off" & vbCrLf &
      "echo This batch file was created with MoH Batch" & vbCrLf &
      "echo Simply start your server through the game that will open and your config and settings shall be applied!" & vbCrLf &
      vbCrLf &
      "pause" & vbCrLf &
      "echo Starts the game and applies the chosen config!" & vbCrLf &
      "start " & game & " +exec " & config & vbCrLf &
      "echo Thanks for using MoH Batch" & vbCrLf &
      "pause" & vbCrLf &
      "exit" & vbCrLf
  End Function

  <Fact>
  Public Sub Start_OpensTheMainWindow()
    Assert.Matches("^\d+$", window)
  End Sub

  <Fact>
  Public Sub PickButtons_FillTheBoxesFromTheOpenDialogs()
    Dim game = Path.Combine(folder, "game.exe"), config = Path.Combine(folder, "my.cfg")
    File.WriteAllText(game, "")
    File.WriteAllText(config, "")
    For Each pick In {(97, game), (124, config)}
      Click(466, pick.Item1)
      WaitFor("^Open$")
      Xdo("type", pick.Item2)
      Xdo("key", "Return")
      WaitFor("^Next Step")
      Xdo("key", "Return")
    Next
    ' The picked paths are full temp paths, so only the start line is checked.
    Assert.Contains("start " & game & " +exec " & config & vbCrLf, Create())
  End Sub

  <Fact>
  Public Sub Create_WritesTheBatchFileAndShowsCompileUntilItsButtonIsPressed()
    Fill("game.exe", "my.cfg")
    Assert.Equal(Expected("game.exe", "my.cfg"), Create())
    Xdo("key", "Return")
    ' Pressing Return closes the compile window, so it is no longer shown.
    Assert.False(Shown("^Batch file created$"))
  End Sub

  <Fact>
  Public Sub Create_OverALongerFile_LeavesOnlyTheNewBatchFile()
    ' The 5000 bytes are longer than the new batch text, so any leftover bytes would show in the
    ' comparison.
    File.WriteAllText(bat, New String("x"c, 5000))
    Fill("game.exe", "my.cfg")
    Assert.Equal(Expected("game.exe", "my.cfg"), Create())
  End Sub

  <Fact>
  Public Sub Create_WithEitherBoxEmpty_AsksForTheFilesAndWritesNothing()
    Click(168, 99)
    Xdo("type", "game.exe")
    Click(276, 164)
    WaitFor("^Unloaded files required")
    Xdo("key", "Return")
    Assert.False(Shown("^Make sure"))
    Click(168, 99)
    ' Selects the whole game box and deletes it, leaving only the config box filled.
    Xdo("key", "End", "shift+Home", "BackSpace")
    Click(168, 126)
    Xdo("type", "my.cfg")
    Click(276, 164)
    WaitFor("^Unloaded files required")
    Xdo("key", "Return")
    Assert.False(Shown("^Make sure"))
  End Sub

  <Fact>
  Public Sub QuestionButton_ShowsTheInstructions()
    Click(508, 261)
    WaitFor("^Instructions")
  End Sub

  <Fact>
  Public Sub MenuAbout_OpensTheAboutBoxAgainAfterOK()
    Click(282, 259)
    Xdo("key", "Down", "Down", "Return")
    WaitFor("^About MoH Batch$")
    WaitFor("^Version [0-9]")
    Xdo("key", "Return")
    Assert.False(Shown("^About"))
    ' Moved, the menu still opens on the picture: About is clicked just below the pointer.
    Xdo("windowmove", window, "20", "20")
    Click(282, 259)
    ' This offset is in screen pixels and is not scaled like Click.
    Xdo("mousemove_relative", "60", "41", "click", "1")
    WaitFor("^About MoH Batch$")
  End Sub

  <Fact>
  Public Sub MenuExit_EndsTheProgram()
    Click(282, 259)
    Xdo("key", "Up", "Return")
    ' WaitForExit returns False if the program still runs after ten seconds, which fails the test.
    Assert.True(app.WaitForExit(10000))
  End Sub
End Class
