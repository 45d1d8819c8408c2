Imports System.IO

Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


    ''' <summary>
    ''' Shared by both position boxes. It starts True so text set before any key press is kept, and
    ''' once False it stays so until the next key press.
    ''' </summary>
    Dim ret As Boolean = True

    Dim textval1, textval2


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'save only selected portion in mp3 format

        'frame selection field must be filled
        If (TextBox1.Text = "") Or (TextBox2.Text = "") Then
            ' Both Click handlers validate in the same order: fields filled, end not below start,
            ' values not equal, then the limit check.
            MsgBox("All fields must be filled", MsgBoxStyle.Critical)
        Else

            'end selction value must be greater then return
            If CType(TextBox2.Text, Double) - CType(TextBox1.Text, Double) < 0.0 Then
                MsgBox("The value in end frame must be greater than value in start frame", MsgBoxStyle.Critical)
            Else

                'start and end deviant value must not be equal
                If TextBox1.Text = TextBox2.Text Then
                    MsgBox("value in both fields can not be same", MsgBoxStyle.Critical)
                Else

                    Dim fileBytes() As Byte
                    Dim f As New main()
                    If CType(TextBox2.Text, Double) > CType(TextBox4.Text, Double) Then
                        'entered length must be less than length of the song length
                        MsgBox("Error !! The length entered exceeds maximum file length", MsgBoxStyle.Critical)
                    Else


                        'trying find length in byte
                        Dim lenf As Double
                        ' Positions are byte offsets, so the clip length is their difference:
                        ' start 1000 and end 5000 read 4000 bytes.
                        lenf = CType(TextBox2.Text, Double) - CType(TextBox1.Text, Double)



                        Dim mp3File As FileStream
                        Dim stream As FileStream
                        MsgBox(f.cdb.FileName)
                        mp3File = New FileStream(Me.TextBox3.Text, FileMode.Open, FileAccess.Read)
                        ReDim fileBytes(CInt(lenf) - 1)

                        ' The stream has just been opened, so Current is 0 and this seeks to the
                        ' start position as an absolute byte offset.
                        mp3File.Seek(TextBox1.Text, SeekOrigin.Current) 'setting the position of filestream with respect to text1 i.e staring postion to be selected

                        mp3File.Read(fileBytes, 0, CInt(lenf)) ' fileBytes is a byte array of total size or lenf we ar reading from current location till lenf 
                        mp3File.Close()

                        Try
                            sfd.Filter = "MP3 Files (*.mp3)|*.mp3"
                            If sfd.ShowDialog() <> DialogResult.OK Then Exit Sub

                            ' An empty file name means no target was chosen, so nothing is
                            ' written.
                            If Not sfd.FileName = "" Then
                                stream = New FileStream(sfd.FileName, FileMode.CreateNew, FileAccess.Write)
                                stream.Write(fileBytes, 0, fileBytes.Length)
                                stream.Close()
                                MsgBox("Clipped song saved successfully.", MsgBoxStyle.Information)

                            End If
                        Catch ex As Exception
                            If Not sfd.FileName = "" Then
                                ' CreateNew throws when the chosen file already exists, so this
                                ' path reopens it with Truncate and the clip overwrites it.
                                stream = New FileStream(sfd.FileName, FileMode.Truncate, FileAccess.Write)
                                stream.Write(fileBytes, 0, fileBytes.Length)
                                stream.Close()
                                MsgBox("Clipped song saved successfully.", MsgBoxStyle.Information)

                            End If


                        End Try


                    End If
                End If
            End If
        End If
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub



    ''' <summary>
    ''' KeyPress fires before the character reaches the box, so NumbersOnly can snapshot the old
    ''' text; TextChanged then restores that snapshot while ret is False.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress


        ret = True

        ret = NumbersOnly(e.KeyChar)

        If ret = False Then
            ' Leaving Handled False lets the key through; the TextChanged handler is what undoes
            ' it.
            e.Handled = False
        End If


    End Sub
    ''' <summary>
    ''' Backspace passes, so a typed value can be corrected. Other control keys fail this test, so
    ''' they show the same message and are reverted.
    ''' </summary>
    Private Function NumbersOnly(ByVal pstrChar) As Boolean

        If pstrChar >= "0" And pstrChar <= "9" Or pstrChar = ControlChars.Back Then
            Return True
        Else
            MsgBox("Only number is allowed", MsgBoxStyle.Critical)
            textval1 = Me.TextBox1.Text
            textval2 = Me.TextBox2.Text

            Return False
        End If

    End Function



    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        If ret = False Then
            Me.TextBox1.Text = textval1
            Me.TextBox1.Focus()
        End If

    End Sub
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress


        ret = True

        ret = NumbersOnly(e.KeyChar)


        If ret = False Then
            e.Handled = False
        End If


    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged


        If ret = False Then
            Me.TextBox2.Text = textval2
            Me.TextBox2.Focus()

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Music player control code begins
        If (TextBox1.Text = "") Or (TextBox2.Text = "") Then
            MsgBox("All fields must be filled", MsgBoxStyle.Critical)
        Else

            'end selction value must be greater then return
            If CType(TextBox2.Text, Double) - CType(TextBox1.Text, Double) < 0.0 Then
                MsgBox("The value in end frame must be greater than value in start frame", MsgBoxStyle.Critical)
            Else

                'start and end deviant value must not be equal
                If TextBox1.Text = TextBox2.Text Then
                    MsgBox("value in both fields can not be same", MsgBoxStyle.Critical)
                Else

                    If CType(TextBox2.Text, Double) > CType(TextBox4.Text, Double) Then
                        'entered length must be less than length of the song length
                        MsgBox("Error !! The length entered exceeds maximum file length", MsgBoxStyle.Critical)
                    Else

                        mp1.FileName = TextBox6.Text
                        If mp1.PlayState = MediaPlayer.MPPlayStateConstants.mpPlaying Then
                            mp1.Stop()
                        End If
                        ' Positions are divided by TextBox4 over TextBox5 to get player units:
                        ' with 1000 and 10, a start of 500 becomes 5.
                        mp1.SelectionStart = Val(CType(TextBox1.Text, Double) / (CType(TextBox4.Text, Double) / CType(TextBox5.Text, Double)))
                        mp1.SelectionEnd = Val((CType(TextBox2.Text, Double) / (CType(TextBox4.Text, Double) / CType(TextBox5.Text, Double))))
                        mp1.Play()

                        ' music player code ends
                    End If
                End If
            End If
        End If
    End Sub


End Class
