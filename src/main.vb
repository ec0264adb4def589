''' <summary>
''' Builds a launcher batch file for a game. The user picks an executable and a config file, and the
''' paths land in TextBox1 and TextBox2, which the user then trims to bare file names as the FileOk
''' prompts explain. Button3 requires both boxes to be filled, writes a script that starts the
''' executable with "+exec" and the config name, then shows the compile form and keeps the saved
''' path in batdir. A context menu opened from a picture offers a web page, the about box and exit.
''' </summary>
Public Class main
  ''' <summary>
  ''' Set only after a batch file has been saved successfully.
  ''' </summary>
  Dim batdir = ""
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' The dialog's result is not checked, so FileName is copied into the box whether or not the
    ' user confirmed.
    Openexe.ShowDialog()
    TextBox1.Text = Openexe.FileName
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Opencfg.ShowDialog()
    TextBox2.Text = Opencfg.FileName
  End Sub

  Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
    ' The menu opens at the pointer, on the clicked picture, wherever the window has been moved.
    ContextMenuStrip1.Show(Cursor.Position)
  End Sub

  Private Sub ReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportToolStripMenuItem.Click
    System.Diagnostics.Process.Start("http://www.bugreports.example/bug.htm")
  End Sub

  Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
    AboutBox1.Show()
  End Sub

  ''' <summary>
  ''' End stops the whole process at once, without raising the forms' usual closing events.
  ''' </summary>
  Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
    End
  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    ' Each box is checked on its own; either one being empty stops the method before any dialog
    ' appears.
    If TextBox1.Text = "" Then
      MsgBox("You must have loaded your config and game directories!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Unloaded files required...")
      Return
    End If
    If TextBox2.Text = "" Then
      MsgBox("You must have loaded your config and game directories!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Unloaded files required...")
      Return
    End If
    Dim svfile As New SaveFileDialog
    svfile.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    svfile.Filter = "Batch File (*.bat)|*.bat|DOS Command File (*.cmd)|*.cmd"
    MsgBox("Make sure:" + ControlChars.Cr + ControlChars.Cr + "...you have deleted the first bit of the directory in both the game directory and config directory!" + ControlChars.Cr + "...the config is in the game directory!" + ControlChars.Cr + "...you save this file in the game directory aswell!!!" + ControlChars.Cr + ControlChars.Cr + "If those steps arent followed, this will not work!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Make sure...")
    ' Nothing is written unless the user confirms the save dialog.
    If svfile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      Dim FSO As Object
      Dim ts As Object
      FSO = CreateObject("Scripting.FileSystemObject")
      ' Mode 2 opens for writing, and True creates the file if it is missing; an existing file's
      ' contents are replaced.
      ts = FSO.OpenTextFile(svfile.FileName, 2, True)
      ts.writeline("@echo off")
      ts.WriteLine("echo This batch file was created with MoH Batch")
      ts.writeline("echo Simply start your server through the game that will open and your config and settings shall be applied!")
      ts.writeline("")
      ' The script waits for a key press before it starts the game.
      ts.writeline("pause")
      ts.writeline("echo Starts the game and applies the chosen config!")
      ' With "mohaa.exe" and "myconfig.cfg" in the boxes, this writes "start mohaa.exe +exec
      ' myconfig.cfg". Bare names like these are looked up from the batch file's working
      ' directory, which is why the prompts ask for everything to be in the game directory.
      ts.writeline("start " & TextBox1.Text & " +exec " & TextBox2.Text)
      ts.writeline("echo Thanks for using MoH Batch")
      ts.writeline("pause")
      ts.writeline("exit")
      ' The stream is closed before the compile form appears, so the file is complete on disk by
      ' then.
      ts.Close()
      compile.Show()
      batdir = svfile.FileName
    End If
  End Sub

  Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    MsgBox("MoH Batch was created as a brother for MoH Config!" & ControlChars.Cr & "Create the config on MoH Config or whatever you make it on." & ControlChars.Cr & "Then, select the game directory by clicking on the button next to the first text box!" & ControlChars.Cr & " Then, open the config by clicking on the button next to the 2nd textbox" & ControlChars.Cr & "Make sure that those two files are in the same directory" & ControlChars.Cr & "If they are not, then this will not work!" & ControlChars.Cr & "Then, click the create button and follow those instructions", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Instructions...")
  End Sub

  Private Sub Opencfg_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Opencfg.FileOk
    ' FileOk fires when the user confirms, before the handler that called ShowDialog copies
    ' FileName into TextBox2.
    MsgBox("Now all you need to to do is delete all of the text, other than the cfg file." + ControlChars.Cr + "If your directory was 'C:/games/myconfig.cfg', then you would delete the 'C:/games/'" + ControlChars.Cr + "and be left with 'myconfig.cfg'." + ControlChars.Cr + "If you do not do this then your program will not work!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Next Step...")
  End Sub

  Private Sub Openexe_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Openexe.FileOk
    MsgBox("Now all you need to to do is delete all of the text, other than the exe file." + ControlChars.Cr + "If your directory was 'C:/games/mohaa.exe', then you would delete the 'C:/games/'" + ControlChars.Cr + "and be left with 'mohaa.exe'." + ControlChars.Cr + "If you do not do this then your program will not work!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Next Step...")
  End Sub
End Class
