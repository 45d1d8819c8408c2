Imports System.Reflection
Imports Microsoft.Win32

' The forms share one Windows Forms thread state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: shows main as the program does, answers the modal windows that a click
''' opens, and afterwards closes every form, puts back the launch counter that main_Load steps and
''' deletes the test's scratch folder.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared ReadOnly FirstSong As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "first.mp3")
    Protected Shared ReadOnly SecondSong As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "second.mp3")
    Protected ReadOnly Scratch As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly launches As Object = CounterKey().GetValue("Update_MP3")

    Protected Shared Function CounterKey() As RegistryKey
        Return Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\", True)
    End Function

    Protected Shared Function ShowMain() As SelraVan.main
        Dim form As New SelraVan.main()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Shows main and opens FirstSong with Open, then lets Timer1 tick once.</summary>
    Protected Shared Function ShowMainWithFirstSong() As SelraVan.main
        Dim form As SelraVan.main = ShowMain()
        Answer(AddressOf form.Button1.PerformClick, FirstSong)
        Raise(form.Timer1, "OnTick")
        Return form
    End Function

    ''' <summary>
    ''' Runs a click while a timer answers what it opens: each file dialog takes the next of paths
    ''' (with none left it is cancelled and noted as "file dialog"), each message box its first
    ''' button. Returns the texts of the message boxes in order.
    ''' </summary>
    Protected Shared Function Answer(ByVal click As Action, ByVal ParamArray paths() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim queue As New Queue(Of String)(paths)
        Dim answered As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() AnswerNewest(shown, queue, answered)
            timer.Start()
            click()
        End Using
        Return shown
    End Function

    Private Shared Sub AnswerNewest(ByVal shown As List(Of String), ByVal queue As Queue(Of String), ByVal answered As HashSet(Of Form))
        If Application.OpenForms.Count = 0 Then Return
        Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If Not dialog.Modal OrElse Not dialog.Visible OrElse Not answered.Add(dialog) Then Return
        If dialog.GetType().Name = "MessageBoxForm" Then
            shown.Add(CStr(Field(dialog, "msgbox_text")))
            CType(Field(dialog, "buttons"), Button())(0).PerformClick()
        ElseIf queue.Count = 0 Then
            shown.Add("file dialog")
            CType(Field(Field(dialog, "owner"), "cancelButton"), Button).PerformClick()
        Else
            ' Typed as a user does: the folder first, which the dialog moves to, then the file. The
            ' clicks are posted, as they may open a message box that a later tick must answer.
            Dim fileDialog As Object = Field(dialog, "owner")
            Dim name As ComboBox = CType(Field(fileDialog, "fileNameComboBox"), ComboBox)
            Dim accept As Button = CType(Field(fileDialog, "openSaveButton"), Button)
            Dim file As String = queue.Dequeue()
            dialog.BeginInvoke(New Action(Sub()
                                              name.Text = Path.GetDirectoryName(file)
                                              accept.PerformClick()
                                              name.Text = file
                                              accept.PerformClick()
                                          End Sub))
        End If
    End Sub

    Private Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim type As Type = target.GetType()
        Do Until type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic) IsNot Nothing
            type = type.BaseType
        Loop
        Return type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function

    ''' <summary>Raises an event of a control or timer as Windows Forms does, through its On method.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    Protected Shared Function Bytes(ByVal file As String, ByVal start As Integer, ByVal count As Integer) As Byte()
        Return System.IO.File.ReadAllBytes(file).Skip(start).Take(count).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        If launches Is Nothing Then CounterKey().DeleteValue("Update_MP3", False) Else CounterKey().SetValue("Update_MP3", launches)
        Directory.Delete(Scratch, True)
    End Sub
End Class
