' Main window of an MP3 clip-and-join tool built around a media player control named mp. Opening a
' file stores its size in bytes in TextBox3, and the timer keeps TextBox1 filled with the player's
' duration in seconds. Together these give a bytes-per-second ratio that the code uses to convert
' between playback seconds and byte offsets. Start and end marks are byte offsets: Button9 turns
' them back into seconds to preview the selection, and Button10 copies that byte range into a new
' file. A second tab joins two files by writing the bytes of the first followed by the bytes of
' the second. On load the window loses its Close command and a launch counter kept in the registry
' periodically shows Form2.
Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.Win32.Registry
Public Class main
    Private Declare Function RemoveMenu Lib "user32" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As IntPtr
    Private Declare Function GetSystemMenu Lib "user32" (ByVal hWnd As IntPtr, ByVal bRevert As Boolean) As IntPtr
    Private Declare Function GetMenuItemCount Lib "user32" (ByVal hMenu As IntPtr) As Integer
    Private Declare Function DrawMenuBar Lib "user32" (ByVal hwnd As IntPtr) As Boolean

    ''' <summary>
    ''' With MF_BYPOSITION, RemoveMenu treats nPosition as a zero-based index into the menu rather
    ''' than a command identifier; DisableCloseButton relies on this to remove items counted from
    ''' the end.
    ''' </summary>
    Private Const MF_BYPOSITION = &H400
    Private Const MF_REMOVE = &H1000
    Private Const MF_DISABLED = &H2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set after InitializeComponent so these values replace whatever the designer assigned;
        ' the timer also resets TrackBar1's tick frequency on every tick.
        TrackBar2.TickFrequency = 0
        TrackBar1.TickFrequency = 0
    End Sub

    ''' <summary>
    ''' Removes the last two entries of the window's system menu; on a standard system menu these
    ''' are the Close command and the separator above it, which also disables the title bar close
    ''' button. The last item is removed first: removing index count-2 first would leave count-1 out
    ''' of range for the second call. DrawMenuBar then redraws the frame so the change shows at
    ''' once.
    ''' </summary>
    Public Sub DisableCloseButton(ByVal hwnd As IntPtr)
        Dim sysmenu As IntPtr = GetSystemMenu(hwnd, False)
        Dim menucount As Integer = GetMenuItemCount(sysmenu)

        RemoveMenu(sysmenu, menucount - 1, MF_BYPOSITION Or MF_DISABLED)
        RemoveMenu(sysmenu, menucount - 2, MF_BYPOSITION Or MF_DISABLED)
        DrawMenuBar(hwnd)
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''////HIDE CIONTROL BOX
        Me.DisableCloseButton(Me.Handle)
        ''/Set tooltips
        ToolTip1.SetToolTip(Button22, "Visit the homepage of SelraVan.")
        ToolTip1.SetToolTip(Button21, "Please donate !!")
        ToolTip1.SetToolTip(Button20, "Get help on SelraVan.")

        ToolTip1.SetToolTip(Button19, "Register for free to get unlimited support!!")
        ''/// end of tooltip
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Dim version As String
        Dim smp As RegistryKey
        ' Launch counter: the key is opened writable, and a missing value reads back as "NA". A
        ' first run writes 0. Each later run adds 1 until the stored value reaches 4; the run
        ' after that shows Form2 and resets the value to 0. From a reset, the runs store 1, 2, 3
        ' and 4, and the fifth shows the form again.
        smp = LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\", True)
        version = smp.GetValue("Update_MP3", "NA")
        If version <> "NA" Then
            If CType(version, Double) >= 4 Then
                Dim f2 As New Form2
                smp.SetValue("Update_MP3", 0)
                f2.TopMost = True
                f2.Show()
            Else
                ' The value comes back as a string, so adding 1 converts it to a number under late
                ' binding ("2" + 1 gives 3) before it is written back.
                version = (version + 1)
                smp.SetValue("Update_MP3", version)
            End If
        Else
            smp.SetValue("Update_MP3", 0)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cdb.ShowDialog()
        TextBox1.Text = cdb.FileName
        mp.Open(TextBox1.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mp.Stop()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub mp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub ProgressBar1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged( _
    ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TextBox1.TextChanged

    End Sub
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cdb.ShowDialog()
        TextBox1.Text = cdb.FileName
        mp.Open(cdb.FileName)
    End Sub

    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If mp.PlayState = MediaPlayer.MPPlayStateConstants.mpPlaying Then
            mp.Stop()
        End If

    End Sub

    Private Sub mp_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mp.Enter

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Panel1_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Treats TrackBar1.Value directly as a playback position in seconds, unlike TrackBar2, which
    ''' works in bytes.
    ''' </summary>
    Private Sub TrackBar1_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        mp.CurrentPosition = TrackBar1.Value

    End Sub

    ''' <summary>
    ''' TrackBar2 is a byte-offset bar whose maximum is the file size. Its value is divided by bytes
    ''' per second (TextBox3 / TextBox1) to get seconds: 1,000,000 bytes in a 4,000,000-byte,
    ''' 200-second file gives 1,000,000 / 20,000 = 50 s. If either text box fails to convert, for
    ''' example before a file is opened, the catch shows an error and resets the bar to 0.
    ''' </summary>
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        Try
            mp.CurrentPosition = TrackBar2.Value / ((TextBox3.Text) / (CType(TextBox1.Text, Double)))
        Catch
            MsgBox("Illegeal move.", MsgBoxStyle.Critical)
            TrackBar2.Value = 0
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every timer tick and keeps the text boxes that the other handlers read up to date.
    ''' TextBox1 gets the duration, TextBox6 the position, and TextBox4 the position turned into a
    ''' byte offset. On Error Resume Next skips any line whose conversion fails, such as when
    ''' TextBox3 is still empty, so the tick never stops with an error.
    ''' </summary>
    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TextBox5.Text = Int(mp.Duration)
        On Error Resume Next
        TrackBar1.TickFrequency = 0
        ' Keeps the byte bar's range at 0 to the file size in bytes, so a value produced in
        ' TextBox4 always falls inside it.
        TrackBar2.Maximum = CType(TextBox3.Text, Integer)
        TrackBar2.Minimum = 0
        TextBox6.Text = mp.CurrentPosition
        TextBox1.Text = mp.Duration
        TextBox2.Text = CType(TrackBar1.Value, String)
        ' Seconds times bytes per second: 50 s into a 4,000,000-byte, 200-second file gives 50 *
        ' 20,000 = 1,000,000. This value drives TrackBar2 and Label9 and is what the Start and End
        ' buttons capture.
        TextBox4.Text = (CType(TextBox6.Text, Double) * ((CType(TextBox3.Text, Double) / (CType(TextBox1.Text, Double)))))
        TrackBar2.Value = TextBox4.Text
        Label9.Text = TextBox4.Text

    End Sub


    ''' <summary>
    ''' Saves the marked selection as a new file by copying raw bytes. The length is end offset
    ''' minus start offset, read from selend2 and selstart2 as set by Button6 and Button5. With
    ''' start 1,000,000 and end 1,500,000, the array is declared with upper bound 499,999, which
    ''' gives exactly 500,000 bytes.
    ''' </summary>
    Private Sub Button10_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim dbyte As Double
        dbyte = selend2.Text - selstart2.Text


        Dim mp3File As New FileStream(cdb.FileName, FileMode.Open, FileAccess.Read)
        '', and create an array to store the file bytes

        Dim fileBytes(dbyte - 1) As Byte
        ' On a freshly opened stream the current position is 0, so seeking from Current lands at
        ' the same place as seeking from the start of the file.
        mp3File.Seek(CType(selstart2.Text, Long), SeekOrigin.Current)
        mp3File.Read(fileBytes, 0, dbyte)
        ' The source is read and closed before the save dialog opens, so only the in-memory bytes
        ' are written afterward.
        mp3File.Close()
        Try

            Dim stream As FileStream

            sfd.Filter = "MP3 Files (*.mp3)|*.mp3"
            If sfd.ShowDialog() <> DialogResult.OK Then Exit Sub
            If (sfd.FileName <> "") Then


                ' CreateNew throws if the chosen file already exists. The catch below then reopens
                ' the same name with Truncate and overwrites it with the clip.
                stream = New FileStream(sfd.FileName, FileMode.CreateNew, FileAccess.Write)
                stream.Write(fileBytes, 0, fileBytes.Length)

                stream.Close()
                MsgBox("Clipped song saved successfully.", MsgBoxStyle.Information)
            End If

        Catch ee As Exception
            If (sfd.FileName <> "") Then
                Dim stream As FileStream
                stream = New FileStream(sfd.FileName, FileMode.Truncate, FileAccess.Write)
                stream.Write(fileBytes, 0, fileBytes.Length)
                stream.Close()
                MsgBox("Clipped song saved successfully.", MsgBoxStyle.Information)
            End If


        End Try
    End Sub

    ''' <summary>
    ''' Opens an MP3 and prepares the editor. The file size in bytes goes into TextBox3, where every
    ''' seconds/bytes conversion uses it as the numerator, and the path goes into TextBox11, which
    ''' Button12 passes on. The buttons move to the "file loaded, nothing marked" state, and the
    ''' four selection labels reset to "NA". The empty catch means a failure while opening leaves
    ''' the form as it is, with no message.
    ''' </summary>
    Private Sub Button1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        cdb.Filter = "MP3 Files (*.mp3)|*.mp3"
        If cdb.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            If Len(cdb.FileName) > 0 Then
                TextBox3.Text = FileLen(cdb.FileName)
                TextBox11.Text = cdb.FileName
                Button2.Enabled = False
                Button3.Enabled = True
                Button4.Enabled = True
                Button5.Enabled = True
                Button6.Enabled = False
                Button9.Enabled = False
                Button10.Enabled = False
                Button11.Enabled = True
                Button12.Enabled = True
                Label6.Text = "NA"
                Label7.Text = "NA"
                Label8.Text = "NA"
                Label9.Text = "NA"

                mp.Open(cdb.FileName)
            End If


        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Toggles between pause and play. Play is only attempted when the player already has a file
    ''' name, so pressing it before a file is opened does nothing.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If mp.PlayState = MediaPlayer.MPPlayStateConstants.mpPlaying Then
            mp.Pause()
            Button2.Enabled = False
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = False
            Button6.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button11.Enabled = True
        ElseIf mp.FileName <> "" Then
            mp.Play()
            Button2.Enabled = False
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button11.Enabled = True
        End If

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    ''' <summary>
    ''' Marks the selection start. TrackBar1 supplies seconds and TrackBar2 supplies a byte offset;
    ''' the byte offset goes into Label6, the only start value that the end check and the preview
    ''' read. Afterward only End can be marked, because Start is disabled and End is enabled.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        selstart1.Text = CType(TrackBar1.Value, String)
        selstart2.Text = CType(TrackBar2.Value, String)
        Label6.Text = selstart2.Text
        Button2.Enabled = False
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = False
        Button6.Enabled = True
        Button9.Enabled = False
        Button10.Enabled = False
        Button11.Enabled = True

    End Sub

    Private Sub Button6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        selend1.Text = CType(TrackBar1.Value, String)
        selend2.Text = CType(TrackBar2.Value, String)
        Label7.Text = selend2.Text
        ' The labels are subtracted as numbers after implicit conversion. Start 500,000 and end
        ' 300,000 give 200,000, which is at least 0 and is rejected, as are equal points, which
        ' give 0. In that case the end mark is cleared and the buttons keep their current state.
        If Label6.Text - Label7.Text >= 0 Then
            MsgBox(Label6.Text - Label7.Text)
            MsgBox("Invalid selection.The end point must be greater than the start point", MsgBoxStyle.Critical)
            Label7.Text = "NA"
            Exit Sub
        End If

        ' Label8 receives the selection length in bytes, for example 1,500,000 minus 1,000,000
        ' gives 500,000.
        If Label7.Text >= 0 And Label6.Text >= 0 And CType(Label7.Text, Double) > CType(Label6.Text, Double) Then
            Label8.Text = CType(Val(Label7.Text) - Val(Label6.Text), String)
            If Label8.Text = "0" Then
                MsgBox("Start point and end point can not be same", MsgBoxStyle.Critical)
            End If
        End If
        ' A valid selection enables preview (Button9), save clip (Button10) and reset (Button2),
        ' and blocks further marking until Button2 resets the selection.
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = False
        Button6.Enabled = False
        Button9.Enabled = True
        Button10.Enabled = True
        Button11.Enabled = True
    End Sub

    Private Sub Button8_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim f3 As New frmabout

        ' The about form is given this marker text in its TextBox1 before it is shown.
        f3.TextBox1.Text = "DONOT"
        f3.Show()

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without raising the form's closing events.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        End
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    ''' <summary>
    ''' Stops playback and rewinds to 0 only while the player is playing; in any other state the
    ''' click does nothing.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If mp.PlayState = MediaPlayer.MPPlayStateConstants.mpPlaying Then
            Button2.Enabled = False
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = False
            Button6.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button11.Enabled = True
            mp.Stop()
            mp.CurrentPosition = 0
        End If

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    ''' <summary>
    ''' Passes the current file to Form1: the path from TextBox11, the size in bytes from TextBox3,
    ''' the duration from TextBox1 and the player's file name. Playback stops first. Show does not
    ''' block, so the text boxes can still be filled after the form appears.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim f1 As New Form1
        f1.Show()
        mp.Stop()
        f1.TextBox3.Text = TextBox11.Text
        f1.TextBox4.Text = TextBox3.Text
        f1.TextBox5.Text = TextBox1.Text
        f1.TextBox6.Text = mp.FileName
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged

    End Sub

    ''' <summary>
    ''' Picks the first file to join and records its size in bytes in firstlen. Button15 uses that
    ''' size both for the read length and as the offset where the second file's bytes begin.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ofd.Filter = "MP3 Files (*.mp3)|*.mp3"
        If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Len(ofd.FileName) > 0 Then
            TextBox9.Text = ofd.FileName
            firstlen.Text = CType(FileLen(ofd.FileName), String)
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ofd.Filter = "MP3 Files (*.mp3)|*.mp3"
        If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Len(ofd.FileName) > 0 Then
            TextBox10.Text = ofd.FileName
            seclen.Text = CType(FileLen(ofd.FileName), String)
        End If


    End Sub

    ''' <summary>
    ''' Both paths must have changed from the placeholder text before joining, and the target must
    ''' differ from both sources, because the sources stay open for reading while the target is
    ''' written.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If TextBox9.Text = "Click on browse to select a mp3 file" Then
            MsgBox("Please select first song", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf TextBox10.Text = "Click on browse to select a mp3 file" Then
            MsgBox("Please select second song", MsgBoxStyle.Critical)
            Exit Sub

        End If
        sfd.Filter = "MP3 Files (*.mp3)|*.mp3"
        If sfd.ShowDialog() <> DialogResult.OK Then Exit Sub
        If sfd.FileName = TextBox9.Text Or sfd.FileName = TextBox10.Text Then
            MsgBox("The target file can not have the same name as the source files.please select a different file name.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If sfd.FileName <> "" Then
            Dim fsize1 As Double
            Dim fsize2 As Double
            Dim fsize3 As Double
            fsize1 = CType(firstlen.Text, Double)
            fsize2 = CType(seclen.Text, Double)
            fsize3 = fsize1 + fsize2
            Dim f1 As New FileStream(TextBox9.Text, FileMode.Open, FileAccess.Read)
            Dim f2 As New FileStream(TextBox10.Text, FileMode.Open, FileAccess.Read)
            ' The buffer holds both files back to back: 3,000,000 and 2,000,000 bytes give a
            ' 5,000,000-byte array, with the second file's bytes starting at index 3,000,000.
            Dim fileBytes(fsize3 - 1) As Byte
            f1.Read(fileBytes, 0, fsize1)
            f2.Read(fileBytes, fsize1, fsize2)
            Try
                Dim stream As FileStream
                ' As in Button10, CreateNew fails on an existing file, and the catch retries with
                ' Truncate to overwrite it. Both branches close the two sources and the target.
                stream = New FileStream(sfd.FileName, FileMode.CreateNew, FileAccess.Write)
                stream.Write(fileBytes, 0, fileBytes.Length)
                f1.Close()
                stream.Close()
                f2.Close()
                MsgBox("Songs joined successfully.", MsgBoxStyle.Information)
            Catch
                Dim stream As FileStream
                stream = New FileStream(sfd.FileName, FileMode.Truncate, FileAccess.Write)
                stream.Write(fileBytes, 0, fileBytes.Length)
                f1.Close()
                stream.Close()
                f2.Close()
                MsgBox("Songs joined successfully.", MsgBoxStyle.Information)
            End Try
        End If
    End Sub

    Private Sub seclen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seclen.TextChanged

    End Sub

    ''' <summary>
    ''' Previews the marked range by converting the byte marks back to seconds with the same ratio
    ''' as TrackBar2_Scroll. For example, 1,000,000 and 1,500,000 bytes at 20,000 bytes per second
    ''' become 50 s and 75 s, which are set as the player's selection before it plays.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        mp.Stop()

        mp.SelectionStart = Val(CType(Label6.Text, Double) / (CType(TextBox3.Text, Double) / (CType(TextBox1.Text, Double))))
        mp.SelectionEnd = Val(CType(Label7.Text, Double) / (CType(TextBox3.Text, Double) / (CType(TextBox1.Text, Double))))

        mp.Play()
    End Sub

    ''' <summary>
    ''' Clears the selection and returns the buttons to the state they have right after a file is
    ''' opened. It then reloads the last opened file into the player and starts playing it from the
    ''' beginning.
    ''' </summary>
    Private Sub Button2_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button2.Enabled = False
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button11.Enabled = True
        Label6.Text = "NA"
        Label7.Text = "NA"
        Label8.Text = "NA"
        Label9.Text = "NA"
        TrackBar2.Value = 0
        mp.Stop()
        mp.FileName = cdb.FileName
        mp.Play()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Process.Start("http://www.ixrovia.example/help")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Try
            Process.Start("www.ixrovia.example")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Process.Start("www.ixrovia.example")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Try
            Process.Start("http://www.ixrovia.example/donate")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.After that click on the Donate link on the left side.")
        End Try
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            Process.Start("http://www.ixrovia.example/donate")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.After that click on the Donate link on the left side.")
        End Try
    End Sub

    Private Sub Label12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Try
            Process.Start("www.ixrovia.example")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '///Register
        Try
            Process.Start("http://www.ixrovia.example/register")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Process.Start("http://www.ixrovia.example/donate")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.After that click on the Donate link on the left side.")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the address through the shell, which hands it to the default browser; if that throws,
    ''' the message tells the user to open the site by hand. The other link handlers below follow
    ''' the same pattern with different pages.
    ''' </summary>
    Private Sub Button16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            Process.Start("http://www.ixrovia.example/help")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Process.Start("http://www.ixrovia.example/help")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7.Enter

    End Sub


    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try
            Process.Start("http://www.ixrovia.example/donate")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.After that click on the Donate link on the left side.")
        End Try


    End Sub

    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            Process.Start("http://www.ixrovia.example/help")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    Private Sub Button19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        '///Register
        Try
            Process.Start("http://www.ixrovia.example/register")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try

    End Sub

    Private Sub Button22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try
            Process.Start("www.ixrovia.example")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        '//mymp3clipper and joiner
        Try
            Process.Start("www.ixrovia.example")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Try
            Process.Start("http://www.ixrovia.example/register")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Try
            Process.Start("http://www.ixrovia.example/donate")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.After that click on the Donate link on the left side.")
        End Try
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Try
            Process.Start("http://www.ixrovia.example/downloads")
        Catch
            MsgBox("Unable to open the browser.Please open the website http://www.ixrovia.example manually from your browser.")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the same topmost Form2 that the launch counter in main_Load displays, but on demand.
    ''' </summary>
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Dim f2 As New Form2
        f2.TopMost = True
        f2.Show()
    End Sub
End Class
