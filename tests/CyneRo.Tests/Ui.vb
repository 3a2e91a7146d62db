Imports System.Reflection
Imports CyneRo.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Puts the program in a known state and answers its modal windows. Default form instances belong
''' to the thread that makes them, so each test begins with Fresh on its own thread. Closing
''' MainForm or the EULA ends the process, so tests hide them instead.
''' </summary>
Module Ui

    Function Desktop() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
    End Function

    ''' <summary>
    ''' No saved settings, as at a first start (firstRun False unless asked), new default forms and
    ''' no shortcut on the desktop.
    ''' </summary>
    Sub Fresh(Optional firstRun As Boolean = False)
        Dim saved = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        For Each folder In Directory.GetDirectories(saved, "CyneRo.Tests_*", SearchOption.AllDirectories)
            File.Delete(Path.Combine(folder, "user.config"))
        Next
        MySettings.Default.Reload()
        If Not firstRun Then MySettings.Default.firstRun = False
        NewForms()
        File.Delete(Path.Combine(Desktop(), "Soundboard.lnk"))
    End Sub

    ''' <summary>Disposes this thread's default forms, so the next use makes new ones.</summary>
    Sub NewForms()
        MyProject.Forms.MainForm = Nothing
        MyProject.Forms.Setup = Nothing
        MyProject.Forms.EULA = Nothing
        MyProject.Forms.frmThemes = Nothing
        MyProject.Forms.AboutBox1 = Nothing
    End Sub

    ''' <summary>Saved settings read back from disk, then a new main window started on them.</summary>
    Function Restart() As MainForm
        MySettings.Default.Reload()
        NewForms()
        Return Start()
    End Function

    ''' <summary>Shows the main window, which runs its load as the program's start does.</summary>
    Function Start() As MainForm
        Dim f = MyProject.Forms.MainForm
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs answer on this thread once the window that find gives is up.</summary>
    Sub WhenShown(find As Func(Of Form), answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = find()
                               If f IsNot Nothing AndAlso f.Visible Then
                                   t.Stop()
                                   answer(f)
                               End If
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Answers the next message box with the button so labelled; the function given back then
    ''' holds the box's text.
    ''' </summary>
    Function AnswerMessageBox(button As String) As Func(Of String)
        Dim text As String = Nothing
        WhenShown(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm"),
                  Sub(box)
                      text = String.Join(" ", box.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                          Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(box)))
                      box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                  End Sub)
        Return Function() text
    End Function

    ''' <summary>Pumps messages until the condition holds, five seconds at most.</summary>
    Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim until = DateTime.Now.AddSeconds(5)
        Do Until condition() OrElse DateTime.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>Raises a control's event as the user would, through its protected On method.</summary>
    Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Drops these files and folders on a slot's list.</summary>
    Sub Drop(target As ComboBox, ParamArray paths() As String)
        Raise(target, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, paths), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
    End Sub

    ''' <summary>Makes empty files with these relative names in a new folder and gives its path.</summary>
    Function SoundFolder(ParamArray names() As String) As String
        Dim root = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For Each name In names
            Dim file = Path.Combine(root, name)
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            IO.File.WriteAllBytes(file, {})
        Next
        Return root
    End Function

End Module
